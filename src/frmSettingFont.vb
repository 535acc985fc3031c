Imports System
Imports MisaRo.mdlCommon

''' <summary>
''' Dialog that wraps the main form's selected rtbHtmlTag text in a font tag built from the chosen
''' colour and size; it reaches the editor through the frmMain default instance.
''' </summary>
Public Class frmSettingFont

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Converts the picked colour to #RRGGBB text, each channel as two hex digits; for example,
    ''' R=255, G=128, B=0 gives "#FF8000".
    ''' </summary>
    Private Sub btnFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontColor.Click

        Dim MyColor As String = ""
        Try

            Dim ColorDialogA As New ColorDialog()
            ColorDialogA.FullOpen = True
            ColorDialogA.AnyColor = True
            ColorDialogA.SolidColorOnly = True
            ColorDialogA.CustomColors = New Integer() {8405247, 16744512, 8453952, 4227327}
            ColorDialogA.ShowHelp = True

            ' On Cancel, MyColor stays empty, and the text box keeps its colour.
            If ColorDialogA.ShowDialog() = DialogResult.OK Then
                MyColor = "#" & ColorDialogA.Color.R.ToString("X2") & _
                     ColorDialogA.Color.G.ToString("X2") & _
                     ColorDialogA.Color.B.ToString("X2")
            End If
            ColorDialogA.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        If MyColor = "" Then Exit Sub

        Try
            txtFontColor.Text = MyColor
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the selection, fills in defaults, builds the tag and writes it back over the
    ''' selection. The dialog stays open afterwards, so it can be applied more than once.
    ''' </summary>
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click

        Dim MyColorCode As String = ""
        Dim MyStringFontSize As String
        Dim MyString As String = ""
        Dim MyStringKeyword As String

        Try
            MyStringKeyword = frmMain.rtbHtmlTag.SelectedText

            ' With nothing selected, placeholder text is wrapped instead, so the tag never has
            ' empty content.
            If pb_bolChkNull(MyStringKeyword) = True Then
                MyStringKeyword = "文字"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Try
            ' The colour box accepts free typing, and its text goes into the tag exactly as
            ' entered.
            MyColorCode = txtFontColor.Text
            MyStringFontSize = cmbFontSize.Text
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Try

            ' Defaults are black and size 3 when pb_bolChkNull returns True for either value.
            If pb_bolChkNull(MyColorCode) = True Then
                MyColorCode = "#000000"
            End If

            If pb_bolChkNull(MyStringFontSize) = True Then
                MyStringFontSize = "3"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Try
            ' Chr(34) supplies the quote marks; "#FF8000", "5" and "Sale" give <font
            ' color="#FF8000" size="5">Sale</font>.
            MyString = "<font color=" & Chr(34) & MyColorCode & Chr(34) & " size=" & Chr(34) & MyStringFontSize & Chr(34) & ">" & MyStringKeyword & "</font>"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Try
            ' Assigning SelectedText replaces the selection, or inserts at the caret when nothing
            ' is selected.
            frmMain.rtbHtmlTag.SelectedText = MyString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

    End Sub

End Class
