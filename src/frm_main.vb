''' <summary>
''' Form that tests Txt_Target against the pattern in Txt_Pattern, or shows the result of a
''' replacement when Txt_Replace is filled.
''' </summary>
Public Class frm_main
    'テンプレート名
    Dim Pattern_Name(10) As String
    'テンプレートパターン
    Dim Pattern_String(10) As String
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        Dim form2 As New Form2
        '対象文字列が空なら、警告
        If Trim(Txt_Target.Text) = "" Then
            ' Trim is only used for this check, so a target of only spaces is rejected, but a
            ' target with spaces around it is matched as typed, spaces included.
            MessageBox.Show("対象文字列を入力して下さい。", "エラー", MessageBoxButtons.OK)
            Txt_Target.Focus()
            Exit Sub
        End If
        '正規表現文字列が空なら、警告
        If Trim(Txt_Pattern.Text) = "" Then
            MessageBox.Show("正規表現文字列を入力して下さい。", "エラー", MessageBoxButtons.OK)
            Txt_Pattern.Focus()
            Exit Sub
        End If
        ' Regex throws ArgumentException for a malformed pattern. The Catch turns that, and any
        ' error from the dialog, into a message box instead of ending the handler unhandled.
        Try
            '置換文字列が未入力なら、正規表現チェック
            If Trim(Txt_Replace.Text) = "" Then
                If Chk_IgnoreCase.Checked Then
                    ' IsMatch succeeds if the match is found anywhere in the target unless the
                    ' pattern is anchored. For example, pattern \d{3} matches "ab1234", while
                    ' ^\d{3}$ does not.
                    If System.Text.RegularExpressions.Regex.IsMatch(Txt_Target.Text, Txt_Pattern.Text, System.Text.RegularExpressions.RegexOptions.IgnoreCase) Then
                        MessageBox.Show("正規表現文字列にマッチしました。", "確認", MessageBoxButtons.OK)
                    Else
                        MessageBox.Show("正規表現文字列にマッチしません。", "確認", MessageBoxButtons.OK)
                    End If
                Else
                    If System.Text.RegularExpressions.Regex.IsMatch(Txt_Target.Text, Txt_Pattern.Text) Then
                        MessageBox.Show("正規表現文字列にマッチしました。", "確認", MessageBoxButtons.OK)
                    Else
                        MessageBox.Show("正規表現文字列にマッチしません。", "確認", MessageBoxButtons.OK)
                    End If
                End If
            Else
                '置換結果表示
                Replace_text = System.Text.RegularExpressions.Regex.Replace(Txt_Target.Text, Txt_Pattern.Text, Txt_Replace.Text, If(Chk_IgnoreCase.Checked, System.Text.RegularExpressions.RegexOptions.IgnoreCase, System.Text.RegularExpressions.RegexOptions.None))
                ' The dialog is modal, so Dispose on the next line runs only after the user closes
                ' it. Replace_text is assigned just before this, so it holds the replaced target
                ' while the dialog is open.
                form2.ShowDialog()
                form2.Dispose()
            End If
        Catch ex As Exception
            ' For a malformed pattern such as "(", this shows the parser's message, which
            ' describes the syntax problem.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' The two arrays are parallel: the combo box gets Pattern_Name in index order, so a combo
    ''' index is also the Pattern_String index. A new template needs both arrays enlarged and the
    ''' loop bound below raised to match.
    ''' </summary>
    Private Sub frm_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pattern_Name(0) = ""
        Pattern_String(0) = ""

        Pattern_Name(1) = "郵便番号"
        ' Example: 123-4567 matches, while 1234567 does not because the hyphen is required.
        Pattern_String(1) = "^\d{3}-\d{4}$"

        Pattern_Name(2) = "電話番号"
        ' Example: 03-1234-5678 matches, with 0 then 3 as the first group. The last group must be
        ' exactly four digits.
        Pattern_String(2) = "^0\d{1,4}-\d{1,4}-\d{4}$"

        Pattern_Name(3) = "メールアドレス"
        ' Chr(34) puts a double quote into the pattern without doubling it inside the VB string
        ' literal.
        Pattern_String(3) = "^(?(" & Chr(34) & ")(" & Chr(34) & "[^" & Chr(34) & "]+?" & Chr(34) & "@)|(([0-9a-z]((\.(?!\.))|[-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)(?<=[0-9a-z])@))" & _
                          "(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9]{2,17}))$"

        Pattern_Name(4) = "日付（YYYY/MM/DD)"
        ' Years run from 1900 to 2199, and the day may be 01 to 31 in any month, so 2001/02/31
        ' matches.
        Pattern_String(4) = "^(19[0-9][0-9]|2[01][0-9][0-9])/(0[1-9]|1[0-2])/(0[1-9]|[12][0-9]|3[01])$"

        Pattern_Name(5) = "日付（YYYY/MM）"
        ' Same year and month ranges as the full date. For example, 2199/12 matches and 2200/01
        ' does not.
        Pattern_String(5) = "^(19[0-9][0-9]|2[01][0-9][0-9])/(0[1-9]|1[0-2])$"

        Pattern_Name(6) = "時刻"
        ' Accepts 00:00 through 23:59.
        Pattern_String(6) = "^([0-1][0-9]|2[0-3]):[0-5][0-9]$"

        Pattern_Name(7) = "ＵＲＬ"
        ' Only http and https are accepted, followed by one or more of the listed characters. A
        ' space anywhere makes the match fail.
        Pattern_String(7) = "^https?://[\w/:%#\$&\?\(\)~\.=\+\-]+$"

        Pattern_Name(8) = "ＩＰアドレス"
        Pattern_String(8) = "^((\d|[1-9]\d|1\d\d|2[0-4]\d|25[0-5])\.){3}(\d|[1-9]\d|1\d\d|2[0-4]\d|25[0-5])$"

        Pattern_Name(9) = "数字のみ"
        ' [0-9] covers only ASCII digits, so full-width digits do not match.
        Pattern_String(9) = "^[0-9]+$"

        Pattern_Name(10) = "英数字のみ"
        Pattern_String(10) = "^[0-9a-zA-Z]+$"
        ' While Comb_Making is set, the SelectedIndexChanged handler returns early, so rebuilding
        ' the list leaves Txt_Pattern as it is.
        Comb_Making = True
        ' The list is cleared first so that a repeat of this handler does not add the names a
        ' second time.
        Comb_Pattern.Items.Clear()
        ' The upper bound 10 must equal the arrays' upper bound. A larger bound would index past
        ' the end of Pattern_Name.
        For x As Integer = 0 To 10
            Comb_Pattern.Items.Add(Pattern_Name(x))
        Next
        Comb_Making = False
    End Sub

    ''' <summary>
    ''' The combo items are added in array order, so SelectedIndex can index Pattern_String
    ''' directly.
    ''' </summary>
    Private Sub Comb_Pattern_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comb_Pattern.SelectedIndexChanged
        If Comb_Making Then
            Exit Sub
        End If
        ' Entry 0 is empty, so choosing it clears the pattern box.
        Txt_Pattern.Text = Pattern_String(Comb_Pattern.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Inserts the text at the caret, or replaces the current selection, then moves the caret to
    ''' the end of the whole pattern, even when the insertion was in the middle.
    ''' </summary>
    Private Sub Set_Text(ByVal i_text As String)
        Txt_Pattern.SelectedText = i_text
        ' The clicked button holds focus at this point. Moving focus back puts the caret in the
        ' pattern box, so typing can continue there.
        Txt_Pattern.Focus()
        Txt_Pattern.SelectionStart = Txt_Pattern.Text.Length
    End Sub

    ''' <summary>
    ''' Each of Btn_1 to Btn_21 inserts its own caption through Set_Text. A button's Text is
    ''' therefore exactly the fragment added to the pattern, and changing a caption changes what
    ''' gets inserted.
    ''' </summary>
    Private Sub Btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_1.Click
        Call Set_Text(Btn_1.Text)
    End Sub

    Private Sub Btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_2.Click
        Call Set_Text(Btn_2.Text)
    End Sub

    Private Sub Btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_3.Click
        Call Set_Text(Btn_3.Text)
    End Sub

    Private Sub Btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_4.Click
        Call Set_Text(Btn_4.Text)
    End Sub

    Private Sub Btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_5.Click
        Call Set_Text(Btn_5.Text)
    End Sub

    Private Sub Btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_6.Click
        Call Set_Text(Btn_6.Text)
    End Sub

    Private Sub Btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_7.Click
        Call Set_Text(Btn_7.Text)
    End Sub

    Private Sub Btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_8.Click
        Call Set_Text(Btn_8.Text)
    End Sub

    Private Sub Btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_9.Click
        Call Set_Text(Btn_9.Text)
    End Sub

    Private Sub Btn_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_10.Click
        Call Set_Text(Btn_10.Text)
    End Sub

    Private Sub Btn_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click
        Call Set_Text(Btn_11.Text)
    End Sub

    Private Sub Btn_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_12.Click
        Call Set_Text(Btn_12.Text)
    End Sub

    Private Sub Btn_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_13.Click
        Call Set_Text(Btn_13.Text)
    End Sub

    Private Sub Btn_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_14.Click
        Call Set_Text(Btn_14.Text)
    End Sub

    Private Sub Btn_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_15.Click
        Call Set_Text(Btn_15.Text)
    End Sub

    Private Sub Btn_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_16.Click
        Call Set_Text(Btn_16.Text)
    End Sub

    Private Sub Btn_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_17.Click
        Call Set_Text(Btn_17.Text)
    End Sub

    Private Sub Btn_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_18.Click
        Call Set_Text(Btn_18.Text)
    End Sub

    Private Sub Btn_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_19.Click
        Call Set_Text(Btn_19.Text)
    End Sub

    Private Sub Btn_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_20.Click
        Call Set_Text(Btn_20.Text)
    End Sub

    Private Sub Btn_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click
        ' A further button needs its own Click handler like these, passing its Text to Set_Text.
        Call Set_Text(Btn_21.Text)
    End Sub
End Class
