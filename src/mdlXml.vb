Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text

''' <summary>
''' Saves and loads the tool's data as UTF-8 XML files. Four writers save the DataTable bound to one
''' of four grids on frmMain, while the affiliate credentials and the wait timeout are copied
''' between the shared pb_ variables and single-row tables. Each reader first resets its variables
''' to defaults, then lets DataSet.ReadXml fill a fresh DataSet and copies values out of the first
''' row, so a missing or malformed file leaves the defaults in place. Every writer overwrites its
''' file. The site, ranking data, affiliate ID and wait time writers pass a failed save on to the
''' dialog that called them; every other method swallows its exceptions. Each single-row
''' writer builds the exact table and column names its reader looks up, so those names must change
''' together.
''' </summary>
Module mdlXml

    '==============================================
    '関数名  : pb_WriteSiteXmlData
    '機能    : サイト情報をデータセットからXMLデータタイプ出力します.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_WriteSiteXmlData()

        ' Writes the DataTable bound to the site grid to the site XML path, replacing any existing
        ' file because append is False. DataTable.WriteXml needs the table to have a TableName. If
        ' it has none, DataSource is not a DataTable or the file can't be written, the exception
        ' goes on to the caller.
        Try
            Dim objDataTableToXml As DataTable

            'データセットの格納
            objDataTableToXml = CType(frmMain.dgvSiteList.DataSource, DataTable)

            'XMLデータ書き込み準備
            Dim objSw As New StreamWriter(pb_strSiteXmlDataPath, False, Encoding.UTF8)

            'Xmlデータの書き込み
            objDataTableToXml.WriteXml(objSw)

            'XMLデータ書き込み終わり
            objSw.Close()

            'FileStreamオブジェクトを解放する
            objSw.Dispose()

            objDataTableToXml.Dispose()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    '==============================================
    '関数名  : pb_WriteRankingDataXmlData
    '機能    : ランキングデータ情報をデータセットからXMLデータタイプ出力します.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_WriteRankingDataXmlData()

        ' Uses the same steps as the site save, but for the table bound to the ranking data grid
        ' and the ranking data path; a failure also goes on to the caller.
        Try
            Dim objDataTableToXml As DataTable

            'データセットの格納
            objDataTableToXml = CType(frmMain.dgvRankingData.DataSource, DataTable)

            'XMLデータ書き込み準備
            Dim objSw As New StreamWriter(pb_strRankingDataXmlDataPath, False, Encoding.UTF8)

            'Xmlデータの書き込み
            objDataTableToXml.WriteXml(objSw)

            'XMLデータ書き込み終わり
            objSw.Close()

            'FileStreamオブジェクトを解放する
            objSw.Dispose()

            objDataTableToXml.Dispose()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    '==============================================
    '関数名  : pb_WriteRankingTagXmlData
    '機能    : ランキングタグ情報をデータセットからXMLデータタイプ出力します.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_WriteRankingTagXmlData()

        ' Uses the same steps as the site save, but for the table bound to the ranking tag grid
        ' and the ranking tag path, and a failure is swallowed.
        Try
            Dim objDataTableToXml As DataTable

            'データセットの格納
            objDataTableToXml = CType(frmMain.dgvRankingTag.DataSource, DataTable)

            'XMLデータ書き込み準備
            Dim objSw As New StreamWriter(pb_strRankingTagXmlDataPath, False, Encoding.UTF8)

            'Xmlデータの書き込み
            objDataTableToXml.WriteXml(objSw)

            'XMLデータ書き込み終わり
            objSw.Close()

            'FileStreamオブジェクトを解放する
            objSw.Dispose()

            objDataTableToXml.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    '==============================================
    '関数名  : pb_strReadPingServerListXmlData
    '機能    : Pingサービスリスト情報をXMLデータタイプで読み込みます.
    '返り値  : サービスURL
    '備考    : 1行目のサービスURLを返す
    '==============================================
    Public Function pb_strReadPingServerListXmlData() As String

        ' Stays empty unless a value is found, so the caller gets an empty string for a missing
        ' file, a file with no table or a table with no rows.
        Dim strPingServer As String = ""
        Dim objDsReadPingServerXml As New DataSet

        Try
            ' A missing or unreadable file is ignored here, which leaves the DataSet with no
            ' tables.
            Try
                objDsReadPingServerXml.ReadXml(pb_strPingServerListXmlDataPath)
            Catch ex As Exception

            End Try

            ' Takes the first column of the first row of the first table, which is the first
            ' server entry. With no table or no row the indexer throws, and the outer Catch keeps
            ' the empty result. A null cell converts to an empty string.
            strPingServer = objDsReadPingServerXml.Tables(0).Rows(0)(0).ToString()

        Catch ex As Exception
        End Try

        ' Runs after both Try blocks, so the DataSet is disposed on every path before returning.
        objDsReadPingServerXml.Dispose()

        Return strPingServer

    End Function

    '==============================================
    '関数名  : pb_WriteMakeLoginInfoXmlData
    '機能    : ログイン情報をデータセットからXMLデータタイプ出力します.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_WriteMakeLoginInfoXmlData()

        ' Uses the same steps as the site save, but for the table bound to the login info grid and
        ' the login info path, and a failure is swallowed.
        Try
            Dim objDataTableToXml As DataTable

            'データセットの格納
            objDataTableToXml = CType(frmMain.dgvMakeLoginInfo.DataSource, DataTable)

            'XMLデータ書き込み準備
            Dim objSw As New StreamWriter(pb_strMakeLoginInfoXmlDataPath, False, Encoding.UTF8)

            'Xmlデータの書き込み
            objDataTableToXml.WriteXml(objSw)

            'XMLデータ書き込み終わり
            objSw.Close()

            'FileStreamオブジェクトを解放する
            objSw.Dispose()

            objDataTableToXml.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    '==============================================
    '関数名  : pb_ReadAffiliateIdListXmlData
    '機能    : アフィリID情報をXMLデータタイプで読み込みます.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_ReadAffiliateIdListXmlData()

        ' Clears every credential before reading, so values from an earlier load never survive.
        ' Any field the file cannot supply stays an empty string.
        pb_strMoshimoLoginID = ""          'もしもアフィリエイトログインID
        pb_strMoshimoLoginPW = ""          'もしもアフィリエイトログインPW
        pb_strMoba8LoginID = ""            'Moba8ログインID
        pb_strMoba8LoginPW = ""            'Moba8ログインPW
        pb_strPocketAffiliateLoginID = ""  'ポケットアフィリエイトログインID
        pb_strPocketAffiliateLoginPW = ""  'ポケットアフィリエイトログインPW
        pb_strSmartCLoginID = ""           'スマートCアフィリエイトログインID
        pb_strSmartCLoginPW = ""           'スマートCアフィリエイトログインPW
        pb_strMobiOneLoginID = ""          'MobiOneログインID
        pb_strMobiOneLoginPW = ""          'MobiOneログインPW
        pb_strMobiriLoginID = ""           'モビリログインID
        pb_strMobiriLoginPW = ""           'モビリPW
        pb_strInfotopLoginID = ""          'インフォトップログインID
        pb_strInfotopLoginPW = ""          'インフォトップログインPW
        pb_strTakaraBuneLoginID = ""       '宝ベネログインID
        pb_strTakaraBuneLoginPW = ""       '宝ベネログインPW

        pb_strRakutenDeveloperID = ""      '楽天Developer ID
        pb_strRakutenAffiliateID = ""      '楽天AffiliateID
        pb_strAmazonAffiliateID = ""       'アマゾンアフィリエイトID
        pb_strAmazonAccessKey = ""         'アマゾンAccessKey
        pb_strAmazonSecretAccessKey = ""   'アマゾンSecretAccessKey
        pb_strDennouAccessCode = ""        '電脳アフィリエイトAccessCode

        pb_strLmoLoginID = ""             'LMOログインID
        pb_strLmoLoginPW = ""             'LMOログインログインPW


        Dim objDsReadAffiliateIdListXml As New DataSet

        Try
            Try
                ' A missing file raises here and is ignored. The count check below then leaves the
                ' outer Try at once.
                objDsReadAffiliateIdListXml.ReadXml(pb_strAffiliateIdListDataPath)
            Catch ex As Exception

            End Try

            ' Exit Try jumps to the Dispose call, leaving every credential empty.
            If objDsReadAffiliateIdListXml.Tables.Count <= 0 Then
                Exit Try
            End If

            ' These reads share one Try, so the first missing column or an empty table stops all
            ' the rest. For example, if the seventh read fails, the six values before it are kept,
            ' and it and the fifteen after it stay empty.
            Try
                pb_strMoshimoLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("MoshimoLoginID").ToString()
                pb_strMoshimoLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("MoshimoLoginPW").ToString()
                pb_strMoba8LoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("Moba8LoginID").ToString()
                pb_strMoba8LoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("Moba8LoginPW").ToString()
                pb_strPocketAffiliateLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("PocketAffiliateLoginID").ToString()
                pb_strPocketAffiliateLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("PocketAffiliateLoginPW").ToString()
                pb_strSmartCLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("SmartCLoginID").ToString()
                pb_strSmartCLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("SmartCLoginPW").ToString()
                pb_strMobiOneLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("MobiOneLoginID").ToString()
                pb_strMobiOneLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("MobiOneLoginPW").ToString()
                pb_strMobiriLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("MobiriLoginID").ToString()
                pb_strMobiriLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("MobiriLoginPW").ToString()
                pb_strInfotopLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("InfotopLoginID").ToString()
                pb_strInfotopLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("InfotopLoginPW").ToString()
                pb_strTakaraBuneLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("TakaraBuneLoginID").ToString()
                pb_strTakaraBuneLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("TakaraBuneLoginPW").ToString()
                pb_strRakutenDeveloperID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("RakutenDeveloperID").ToString()
                pb_strRakutenAffiliateID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("RakutenAffiliateID").ToString()
                pb_strAmazonAffiliateID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("AmazonAffiliateID").ToString()
                pb_strAmazonAccessKey = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("AmazonAccessKey").ToString()
                pb_strAmazonSecretAccessKey = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("AmazonSecretAccessKey").ToString()
                ' The column key differs from the variable name here. The writer uses the same
                ' key, so a saved value still loads back into this variable.
                pb_strDennouAccessCode = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("DennouAffiliateID").ToString()
            Catch ex As Exception

            End Try

            ' The last two values get their own Try blocks. A file saved without those columns
            ' still loads everything above, and only these two stay empty.
            Try
                pb_strLmoLoginID = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("LmoLoginID").ToString()
            Catch ex As Exception

            End Try

            ' Kept apart from the ID read, so one missing column does not blank the other.
            Try
                pb_strLmoLoginPW = objDsReadAffiliateIdListXml.Tables("AffiliateIdList").Rows(0).Item("LmoLoginPW").ToString()
            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try

        ' Reached on every path because all failures are caught above.
        objDsReadAffiliateIdListXml.Dispose()


    End Sub

    '==============================================
    '関数名  : pb_WriteAffiliateIdListXmlData
    '機能    : アフィリID情報をデータセットからXMLデータタイプ出力します.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_WriteAffiliateIdListXmlData()

        ' The table name becomes the element name of each row in the XML. The reader looks rows up
        ' by this same name, so the two must stay equal.
        Dim objDataTableToXml As New DataTable("AffiliateIdList")
        Dim objDataRowOfAffiliateIdListXml As DataRow

        Try
            ' Columns are added by name only, so each is a String column. These names are the keys
            ' the reader uses, and changing one here without changing the reader leaves that value
            ' empty on load.
            objDataTableToXml.Columns.Add("MoshimoLoginID")
            objDataTableToXml.Columns.Add("MoshimoLoginPW")
            objDataTableToXml.Columns.Add("Moba8LoginID")
            objDataTableToXml.Columns.Add("Moba8LoginPW")
            objDataTableToXml.Columns.Add("PocketAffiliateLoginID")
            objDataTableToXml.Columns.Add("PocketAffiliateLoginPW")
            objDataTableToXml.Columns.Add("SmartCLoginID")
            objDataTableToXml.Columns.Add("SmartCLoginPW")
            objDataTableToXml.Columns.Add("MobiOneLoginID")
            objDataTableToXml.Columns.Add("MobiOneLoginPW")
            objDataTableToXml.Columns.Add("MobiriLoginID")
            objDataTableToXml.Columns.Add("MobiriLoginPW")
            objDataTableToXml.Columns.Add("InfotopLoginID")
            objDataTableToXml.Columns.Add("InfotopLoginPW")
            objDataTableToXml.Columns.Add("TakaraBuneLoginID")
            objDataTableToXml.Columns.Add("TakaraBuneLoginPW")
            objDataTableToXml.Columns.Add("RakutenDeveloperID")
            objDataTableToXml.Columns.Add("RakutenAffiliateID")
            objDataTableToXml.Columns.Add("AmazonAffiliateID")
            objDataTableToXml.Columns.Add("AmazonAccessKey")
            objDataTableToXml.Columns.Add("AmazonSecretAccessKey")
            objDataTableToXml.Columns.Add("DennouAffiliateID")
            objDataTableToXml.Columns.Add("LmoLoginID")
            objDataTableToXml.Columns.Add("LmoLoginPW")

            ' Builds the single row the reader takes as Rows(0). NewRow only creates the row; it
            ' is not written until it is added to Rows below.
            objDataRowOfAffiliateIdListXml = objDataTableToXml.NewRow()     ' 行オブジェクトの取得

            objDataRowOfAffiliateIdListXml.Item("MoshimoLoginID") = pb_strMoshimoLoginID
            objDataRowOfAffiliateIdListXml.Item("MoshimoLoginPW") = pb_strMoshimoLoginPW
            objDataRowOfAffiliateIdListXml.Item("Moba8LoginID") = pb_strMoba8LoginID
            objDataRowOfAffiliateIdListXml.Item("Moba8LoginPW") = pb_strMoba8LoginPW
            objDataRowOfAffiliateIdListXml.Item("PocketAffiliateLoginID") = pb_strPocketAffiliateLoginID
            objDataRowOfAffiliateIdListXml.Item("PocketAffiliateLoginPW") = pb_strPocketAffiliateLoginPW
            objDataRowOfAffiliateIdListXml.Item("SmartCLoginID") = pb_strSmartCLoginID
            objDataRowOfAffiliateIdListXml.Item("SmartCLoginPW") = pb_strSmartCLoginPW
            objDataRowOfAffiliateIdListXml.Item("MobiOneLoginID") = pb_strMobiOneLoginID
            objDataRowOfAffiliateIdListXml.Item("MobiOneLoginPW") = pb_strMobiOneLoginPW
            objDataRowOfAffiliateIdListXml.Item("MobiriLoginID") = pb_strMobiriLoginID
            objDataRowOfAffiliateIdListXml.Item("MobiriLoginPW") = pb_strMobiriLoginPW
            objDataRowOfAffiliateIdListXml.Item("InfotopLoginID") = pb_strInfotopLoginID
            objDataRowOfAffiliateIdListXml.Item("InfotopLoginPW") = pb_strInfotopLoginPW
            objDataRowOfAffiliateIdListXml.Item("TakaraBuneLoginID") = pb_strTakaraBuneLoginID
            objDataRowOfAffiliateIdListXml.Item("TakaraBuneLoginPW") = pb_strTakaraBuneLoginPW

            objDataRowOfAffiliateIdListXml.Item("RakutenDeveloperID") = pb_strRakutenDeveloperID
            objDataRowOfAffiliateIdListXml.Item("RakutenAffiliateID") = pb_strRakutenAffiliateID
            objDataRowOfAffiliateIdListXml.Item("AmazonAffiliateID") = pb_strAmazonAffiliateID
            objDataRowOfAffiliateIdListXml.Item("AmazonAccessKey") = pb_strAmazonAccessKey
            objDataRowOfAffiliateIdListXml.Item("AmazonSecretAccessKey") = pb_strAmazonSecretAccessKey
            objDataRowOfAffiliateIdListXml.Item("DennouAffiliateID") = pb_strDennouAccessCode

            objDataRowOfAffiliateIdListXml.Item("LmoLoginID") = pb_strLmoLoginID
            objDataRowOfAffiliateIdListXml.Item("LmoLoginPW") = pb_strLmoLoginPW

            ' Without this step WriteXml would emit no row, and the next load would leave every
            ' credential empty.
            objDataTableToXml.Rows.Add(objDataRowOfAffiliateIdListXml)

            ' XML書き込み準備
            Dim objSw As New StreamWriter(pb_strAffiliateIdListDataPath, False, Encoding.UTF8)

            'Xmlデータの書き込み
            objDataTableToXml.WriteXml(objSw)

            'XMLデータ書き込み終わり
            objSw.Close()

            'FileStreamオブジェクトを解放する
            objSw.Dispose()

        Catch ex As Exception
            Throw
        End Try

        ' Reached when the save succeeds; a failed column add or file write goes on to the caller.
        objDataTableToXml.Dispose()

    End Sub

    '==============================================
    '関数名  : pb_ReadWaitTimeOutXmlData
    '機能    : 待ち時間を保持するXMLデータを読み込みます.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_ReadWaitTimeOutXmlData()

        '======================================
        'タイムアウトまでの時間初期値設定
        '======================================
        pb_intWaitTimeOut = 30

        'タイムアウトまでの時間を保持するＸＭＬファイルが存在する場合
        Dim objDsReadWaitTimeOutXml As New DataSet

        ' Converts the stored text with CType to Integer. Text that is not a number throws, and
        ' the outer Catch keeps the default 30.
        Try
            Try
                ' A missing file is ignored, leaving no tables, so the default 30 stands.
                objDsReadWaitTimeOutXml.ReadXml(pb_strWaitTimeOutDataPath)
            Catch ex As Exception

            End Try

            ' Exit Try jumps to the lower-bound check below, not out of the method.
            If objDsReadWaitTimeOutXml.Tables.Count <= 0 Then
                Exit Try
            End If

            'タイムアウトまでの秒数読み込み
            pb_intWaitTimeOut = CType(objDsReadWaitTimeOutXml.Tables("WaitTimeOutData").Rows(0).Item("WaitTimeOut").ToString(), Integer)

        Catch ex As Exception
        End Try

        ' Enforces a 15-second floor on every path, including a parsed value. A stored 10 becomes
        ' 15, 45 stays 45, and a missing file or a non-numeric value such as "abc" keeps the
        ' default 30.
        If pb_intWaitTimeOut <= 15 Then
            pb_intWaitTimeOut = 15
        End If

        ' Runs after the floor check, so the DataSet is released whether or not the read
        ' succeeded.
        objDsReadWaitTimeOutXml.Dispose()

    End Sub

    '==============================================
    '関数名  : pb_WriteWaitTimeOutXmlData
    '機能    : タイムアウトまでの秒数をデータセットからXMLデータタイプ出力します.
    '返り値  : なし
    '備考    : 
    '==============================================
    Public Sub pb_WriteWaitTimeOutXmlData()

        ' Builds a one-row table named WaitTimeOutData with a WaitTimeOut column, the same names
        ' the reader looks up.
        Dim objDataTableToXml As New DataTable("WaitTimeOutData")
        Dim objDataRowOfWaitTimeOutXml As DataRow

        Try
            'XMLデータ書き込み準備
            objDataTableToXml.Columns.Add("WaitTimeOut")

            ' The column has the default String type, so the integer is stored as text, and the
            ' reader converts it back with CType.
            objDataRowOfWaitTimeOutXml = objDataTableToXml.NewRow()     ' 行オブジェクトの取得

            'Xmlデータの書き込み
            objDataRowOfWaitTimeOutXml.Item("WaitTimeOut") = pb_intWaitTimeOut

            ' Only an added row is serialized. Without it the reader would find nothing and fall
            ' back to 30.
            objDataTableToXml.Rows.Add(objDataRowOfWaitTimeOutXml)

            'XMLデータ書き込み準備
            Dim objSw As New StreamWriter(pb_strWaitTimeOutDataPath, False, Encoding.UTF8)

            'Xmlデータの書き込み
            objDataTableToXml.WriteXml(objSw)

            'XMLデータ書き込み終わり
            objSw.Close()

            'FileStreamオブジェクトを解放する
            objSw.Dispose()


        Catch ex As Exception
            Throw
        End Try

        ' Reached when the save succeeds; a failed file write goes on to the caller.
        objDataTableToXml.Dispose()

    End Sub


End Module
