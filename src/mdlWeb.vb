Option Strict On

Imports System.Net
Imports System.IO

Module mdlWeb

#Region "パブリック定数／変数／列挙体"

    ''' <summary>更新CSV</summary>
    Public pb_strUpdateProgramURL As String = "http://www.vendor.example/quabezo/update/ver.txt"

#End Region

    ''' <summary>
    ''' Downloads the whole text at pb_strUpdateProgramURL and returns it untrimmed. A network error
    ''' or an HTTP error status makes GetResponse throw, and the function then returns "".
    ''' </summary>
    Public Function pb_strVerNo() As String
        pb_strVerNo = ""

        Try
            ' DoEvents lets pending UI messages run before the blocking request starts.
            Application.DoEvents()

            Dim strResult As String
            Dim reader As StreamReader

            Dim url As String = pb_strUpdateProgramURL

            '接続先のファイルを取得するためのWebRequestの作成
            Dim req As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            ' レスポンスを作成
            Dim res As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)

            'ダウンロードする（読み込む）ファイルを開く
            Dim fst As Stream = res.GetResponseStream()
            reader = New StreamReader(fst)
            strResult = reader.ReadToEnd()

            'ファイルを閉じる
            reader.Close()

            '閉じる
            fst.Close()
            res.Close()

            Return strResult

        Catch ex As Exception

        End Try

    End Function

    Public Function pb_bolUpdateFlag() As Boolean
        pb_bolUpdateFlag = False

        Try

            ' 読み込みXML Verを取得
            Dim strXmlVerNo As String = pb_strVerNo()

            ' An empty result means the download failed or the file was empty, and either way no
            ' update is reported.
            If pb_bolChkNull(strXmlVerNo) Then
                Exit Function
            End If

            Dim strProgramVerNo As String

            ' プログラムVer取得
            strProgramVerNo = My.Application.Info.Version.Major.ToString & "." & _
                    My.Application.Info.Version.Minor.ToString & "." & _
                    My.Application.Info.Version.Build.ToString

            ' Ver差があればTrue
            Dim bolNewer As Boolean
            Try
                ' Version compares part by part, so 1.2.10 counts as newer than 1.2.9. Trim
                ' removes surrounding whitespace, such as a trailing newline.
                bolNewer = New Version(strProgramVerNo) < New Version(strXmlVerNo.Trim())
            Catch ex As Exception
                ' When the remote text cannot be parsed as a Version, the untrimmed strings are
                ' compared character by character instead.
                bolNewer = strProgramVerNo < strXmlVerNo
            End Try

            If bolNewer Then
                Return True

            End If

        Catch ex As Exception

        End Try

    End Function

End Module
