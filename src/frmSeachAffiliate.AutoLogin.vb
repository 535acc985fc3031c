Imports System.Net.WebRequestMethods
Imports System
Imports System.Threading
Imports MisaRo.mdlCommon

Partial Public Class frmSeachAffiliate

#Region "自動ログイン関連処理"
    ''' <summary>
    ''' Signs in to Infotop by loading its login form, filling the ID and password inputs by their
    ''' name attributes, then clicking the first input whose value is the login caption. Every step
    ''' sits in its own Try with an empty Catch, so any failure ends the routine silently and the
    ''' caller is never told whether login happened.
    ''' </summary>
    Private Sub pr_AutoLoginInfoTop()

        ' WebBrowser.Navigate returns before the page loads, so pr_ProcessWaitAutoLogin is called
        ' next, before Document is read; without it the input search can run against the previous
        ' page or a null Document.
        Try : wbAffiliate.Navigate("https://www.infotop.jp/moAfi.php?com=loginForm") : Catch ex As Exception : End Try
        Try : pr_ProcessWaitAutoLogin() : Catch ex As Exception : End Try
        Try

            Dim MyFieldElements As HtmlElementCollection = wbAffiliate.Document.GetElementsByTagName("input")
            For Each MyFieldElement As HtmlElement In MyFieldElements
                ' Pumping messages for each element keeps the window painting while the loop runs
                ' on the UI thread.
                Application.DoEvents()
                Thread.Sleep(1)

                ' Names must match exactly; if the page renames a field, that value is left blank
                ' but the login button is still clicked.
                If MyFieldElement.GetAttribute("name") = "pds[id_txt]" Then
                    MyFieldElement.SetAttribute("value", pb_strInfotopLoginID)
                End If
                If MyFieldElement.GetAttribute("name") = "pds[pw_txt]" Then
                    MyFieldElement.SetAttribute("value", pb_strInfotopLoginPW)
                End If
            Next


            ' Inputs are fetched again for the button search; Exit For limits it to the first
            ' match, so only one submit is sent, followed by another wait for the result page.
            Dim MyElements As HtmlElementCollection = wbAffiliate.Document.GetElementsByTagName("input")
            For Each MyElement As HtmlElement In MyElements
                If (MyElement.GetAttribute("value") = "ログイン") Then
                    MyElement.InvokeMember("click")
                    Call pr_ProcessWaitAutoLogin()
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as pr_AutoLoginInfoTop, applied to LMO's login page with the field names
    ''' login_id and password.
    ''' </summary>
    Private Sub pr_AutoLoginLmo()

        Try : wbAffiliate.Navigate("https://lmo.jp/afi/login/") : Catch ex As Exception : End Try
        Try : pr_ProcessWaitAutoLogin() : Catch ex As Exception : End Try
        Try

            Dim MyFieldElements As HtmlElementCollection = wbAffiliate.Document.GetElementsByTagName("input")
            For Each MyFieldElement As HtmlElement In MyFieldElements
                Application.DoEvents()
                Thread.Sleep(1)

                If MyFieldElement.GetAttribute("name") = "login_id" Then
                    MyFieldElement.SetAttribute("value", pb_strLmoLoginID)
                End If
                If MyFieldElement.GetAttribute("name") = "password" Then
                    MyFieldElement.SetAttribute("value", pb_strLmoLoginPW)
                End If
            Next


            Dim MyElements As HtmlElementCollection = wbAffiliate.Document.GetElementsByTagName("input")
            For Each MyElement As HtmlElement In MyElements
                If (MyElement.GetAttribute("value") = "ログイン") Then
                    MyElement.InvokeMember("click")
                    Call pr_ProcessWaitAutoLogin()
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Same sequence again for Takarabune, with the field names username and password.
    ''' </summary>
    Private Sub pr_AutoLoginTakarabune()

        Try : wbAffiliate.Navigate("http://takara-fune.net/pub_auth.php") : Catch ex As Exception : End Try
        Try : pr_ProcessWaitAutoLogin() : Catch ex As Exception : End Try
        Try

            Dim MyFieldElements As HtmlElementCollection = wbAffiliate.Document.GetElementsByTagName("input")
            For Each MyFieldElement As HtmlElement In MyFieldElements
                Application.DoEvents()
                Thread.Sleep(1)

                If MyFieldElement.GetAttribute("name") = "username" Then
                    MyFieldElement.SetAttribute("value", pb_strTakaraBuneLoginID)
                End If
                If MyFieldElement.GetAttribute("name") = "password" Then
                    MyFieldElement.SetAttribute("value", pb_strTakaraBuneLoginPW)
                End If
            Next


            Dim MyElements As HtmlElementCollection = wbAffiliate.Document.GetElementsByTagName("input")
            For Each MyElement As HtmlElement In MyElements
                If (MyElement.GetAttribute("value") = "ログイン") Then
                    MyElement.InvokeMember("click")
                    Call pr_ProcessWaitAutoLogin()
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
