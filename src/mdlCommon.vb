Option Strict On

Imports System.Net
Imports System.IO

''' <summary>
''' Module-level fields here are shared by every form and module. The path fields are built once, at
''' module start-up, from Application.StartupPath. Folder paths end in a backslash and file names
''' are appended straight onto them, so a start-up folder C:\App gives C:\App\Data\SiteList.xml.
''' pb_intWaitTimeOut stays 0 until it is assigned.
''' </summary>
Module mdlCommon

#Region "パブリック定数／変数／列挙体"

    ''' <summary>サイト一覧データ処理</summary>
    Public pb_strSiteDataProcess As String
    ''' <summary>ログイン情報生成処理</summary>
    Public pb_strMakeLoginInfoProcess As String
    ''' <summary>ランキングデータ生成処理</summary>
    Public pb_strRankingDataProcess As String
    ''' <summary>ランキングタグ生成処理</summary>
    Public pb_strRankingTagProcess As String
    ''' <summary>アフィリエイトURL生成処理</summary>
    Public pb_strAffiUrl As String

    ' ----------------------------------------
    ' フォルダ
    ' ----------------------------------------
    ''' <summary>Dataフォルダ</summary>
    Public pb_strDataFolderPath As String = Application.StartupPath & "\Data\"
    ''' <summary>サイト情報XMLフォルダ</summary>
    Public pb_strSiteXmlDataPath As String = pb_strDataFolderPath & "SiteList.xml"
    ''' <summary>ランキングデータXMLフォルダ</summary>
    Public pb_strRankingDataXmlDataPath As String = pb_strDataFolderPath & "RankingData.xml"
    ''' <summary>ランキングタグXMLフォルダ</summary>
    Public pb_strRankingTagXmlDataPath As String = pb_strDataFolderPath & "RankingTag.xml"
    ''' <summary>アフィリユーザーデータXMLフォルダ</summary>
    Public pb_strMakeLoginInfoXmlDataPath As String = pb_strDataFolderPath & "MakeLoginInfo.xml"
    ''' <summary>アフィリエイトID一覧XMLフォルダ</summary>
    Public pb_strAffiliateIdListDataPath As String = pb_strDataFolderPath & "AffiliateIdList.xml"
    ''' <summary>Pingサーバーリスト一覧XMLフォルダ</summary>
    Public pb_strPingServerListXmlDataPath As String = pb_strDataFolderPath & "PingServerList.xml"
    ''' <summary>テンプレートフォルダ</summary>
    Public pb_strTemplateFolderPath As String = Application.StartupPath & "\テンプレート\"
    ''' <summary>画像格納フォルダ</summary>
    Public pb_strImageFolderPath As String = Application.StartupPath & "\Image\"
    ''' <summary>文字置換用テンプレートフォルダ</summary>
    Public pb_strChikanFolderPath As String = pb_strTemplateFolderPath & "置換\"
    ''' <summary>待機時間XMLフォルダ</summary>
    Public pb_strWaitTimeOutDataPath As String = pb_strDataFolderPath & "WaitTimeOutData.xml"
    ''' <summary>アフィリユーザーデータXMLフォルダ</summary>
    Public pb_strAffiXmlDataPath As String = pb_strDataFolderPath & "User.xml"
    ''' <summary>待機時間</summary>
    Public pb_intWaitTimeOut As Integer


    ''' <summary>
    ''' 外部管理者ツール　フルパス
    ''' </summary>
    Public pb_strQuabezoAdminToolPath As String = Application.StartupPath & "\MisaRo_Admin.exe"

#Region "アカウント情報"

    ''' <summary>もしもアフィリエイトログインID</summary>
    Public pb_strMoshimoLoginID As String
    ''' <summary>もしもアフィリエイトログインパスワード</summary>
    Public pb_strMoshimoLoginPW As String
    ''' <summary>MOBA8ログインID</summary>
    Public pb_strMoba8LoginID As String
    ''' <summary>MOBA8ログインパスワード</summary>
    Public pb_strMoba8LoginPW As String
    ''' <summary>ポケットアフィリエイトログインID</summary>
    Public pb_strPocketAffiliateLoginID As String
    ''' <summary>ポケットアフィリエイトログインパスワード</summary>
    Public pb_strPocketAffiliateLoginPW As String
    ''' <summary>スマートSログインID</summary>
    Public pb_strSmartCLoginID As String
    ''' <summary>スマートSログインパスワード</summary>
    Public pb_strSmartCLoginPW As String
    ''' <summary>MobiOneログインID</summary>
    Public pb_strMobiOneLoginID As String
    ''' <summary>MobiOneログインパスワード</summary>
    Public pb_strMobiOneLoginPW As String
    ''' <summary>モビリアログインID</summary>
    Public pb_strMobiriLoginID As String
    ''' <summary>モビリアログインパスワード</summary>
    Public pb_strMobiriLoginPW As String
    ''' <summary>インフォトップログインID</summary>
    Public pb_strInfotopLoginID As String
    ''' <summary>インフォトップログインパスワード</summary>
    Public pb_strInfotopLoginPW As String
    ''' <summary>宝文ログインID</summary>
    Public pb_strTakaraBuneLoginID As String
    ''' <summary>宝文ログインパスワード</summary>
    Public pb_strTakaraBuneLoginPW As String
    ''' <summary>楽天デベロッパーID</summary>
    Public pb_strRakutenDeveloperID As String
    ''' <summary>楽天アフィリエイトID</summary>
    Public pb_strRakutenAffiliateID As String
    ''' <summary>アマゾンアフィリエイトID</summary>
    Public pb_strAmazonAffiliateID As String
    ''' <summary>アマゾンAccessKey</summary>
    Public pb_strAmazonAccessKey As String
    ''' <summary>アマゾンSecretAccessKey</summary>
    Public pb_strAmazonSecretAccessKey As String
    ''' <summary>電脳アクセス用コード</summary>
    Public pb_strDennouAccessCode As String
    ''' <summary>LMOログインID</summary>
    Public pb_strLmoLoginID As String
    ''' <summary>LMOログインパスワード</summary>
    Public pb_strLmoLoginPW As String

#End Region


#End Region

    ''' <summary>Null制御</summary>
    ''' <param name="prm_strValue">チェックする値</param>
    ''' <returns>チェック結果</returns>
    ''' <remarks>初期値がString.Emptyの場合にTrue</remarks>
    Public Function pb_bolChkNull(ByVal prm_strValue As String) As Boolean

        ' The result is True only for Nothing or ""; whitespace such as " " counts as a value and
        ' gives False.
        Try

            ' Assigning to the function name sets the value returned when no Return runs, so an
            ' empty input falls through and returns True.
            pb_bolChkNull = True

            ' 項目チェックがNG
            If Not String.IsNullOrEmpty(prm_strValue) Then
                Return False
            End If

        Catch ex As Exception
            Return True
        End Try

    End Function

    ''' <summary>画像取得</summary>
    ''' <param name="prm_strImageUrl">画像URL</param>
    ''' <returns>取得した画像</returns>
    Public Function pb_GetWebImage(ByVal prm_strImageUrl As String) As Image

        ' Any failure in downloading or decoding ends in Nothing rather than an exception, so
        ' callers have to check the result before using it. Failures include a bad URL, a network
        ' error or bytes that are not an image.
        Try

            ' Only the WebClient is disposed when the Using block ends. The MemoryStream is not,
            ' because Image.FromStream needs its source stream to stay readable for as long as the
            ' image is used.
            Using web As New WebClient()

                '画像データを読み込む
                Dim stream As Byte() = web.DownloadData(prm_strImageUrl)

                'イメージに設定してみる（画像が使う間、ストリームは開いたままにする）
                Dim byteStream As New MemoryStream(stream)

                ' イメージを格納
                pb_GetWebImage = Image.FromStream(byteStream)

            End Using

        Catch ex As Exception

            ' Because the Catch assigns Nothing, the error is not passed on, and the caller learns
            ' of a failure only through a Nothing result.
            pb_GetWebImage = Nothing

        End Try

    End Function

    ''' <summary>ファイル削除</summary>
    ''' <param name="prm_stFilePath">ファイルパス</param>
    ''' <remarks>ファイルパスで指定されたファイルを削除する</remarks>
    Public Sub pb_DeleteFile(ByVal prm_stFilePath As String)

        ' A missing file does nothing, and every exception is caught here, so the caller is not
        ' told when a delete fails, for example on a locked file or a denied path.
        Try

            Dim fi As System.IO.FileInfo = New System.IO.FileInfo(prm_stFilePath)

            'ファイルが存在する時だけ削除する
            If fi.Exists Then

                ' The And mask tests only the ReadOnly bit, because FileInfo.Delete refuses
                ' read-only files. Setting the attributes to Normal clears every other attribute
                ' as well, such as Hidden, before the delete.
                If (fi.Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then

                    '読み取り専用属性保持時に解除
                    fi.Attributes = IO.FileAttributes.Normal

                End If

                ' ファイルを削除
                fi.Delete()

            End If

        Catch ex As Exception

        End Try

    End Sub

End Module
