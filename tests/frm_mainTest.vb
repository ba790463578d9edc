''' <summary>
''' frm_main を画面に出して操作するテスト（Xvfb 上で実行）
''' </summary>
Public Class frm_mainTest
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own main form, shown in the constructor and freed in Dispose, so state
    ''' such as Chk_IgnoreCase does not carry over between tests.
    ''' </summary>
    Private ReadOnly frm As New frm_main

    Public Sub New()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    'チェックボタンを押し、開いたダイアログを閉じて返す（Mono の MessageBox も Form）
    Private Function Click_OK() As Form
        Dim dialog As Form = Nothing
        ' PerformClick blocks while the modal dialog runs, so this timer polls every 100 ms during
        ' that loop, closes the dialog, and lets the click return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       ' Any open form other than frm counts as the dialog; if
                                       ' several are open, the last one listed is kept.
                                       If f IsNot frm Then dialog = f
                                   Next
                                   If dialog IsNot Nothing Then
                                       timer.Stop()
                                       dialog.Close()
                                   End If
                               End Sub
        timer.Start()
        frm.Btn_OK.PerformClick()
        ' Disposing also stops the timer if no dialog ever appeared, in which case Nothing is
        ' returned.
        timer.Dispose()
        Return dialog
    End Function

    'MessageBox のキャプションとメッセージ
    Private Function Check(ByVal target As String, ByVal pattern As String) As String
        frm.Txt_Target.Text = target
        frm.Txt_Pattern.Text = pattern
        Dim box As Form = Click_OK()
        ' The message text is read through reflection from the non-public instance field
        ' msgbox_text, and the caption from Text.
        Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return box.Text & ":" & message.GetValue(box)
    End Function

    <Fact>
    Public Sub Template_Fills_Pattern()
        Assert.Equal(11, frm.Comb_Pattern.Items.Count)
        frm.Comb_Pattern.SelectedIndex = 1
        Assert.Equal("郵便番号", frm.Comb_Pattern.Text)
        ' Index 1 is expected to fill the pattern box with its template pattern.
        Assert.Equal("^\d{3}-\d{4}$", frm.Txt_Pattern.Text)
        frm.Comb_Pattern.SelectedIndex = 0
        Assert.Equal("", frm.Txt_Pattern.Text)
    End Sub

    <Fact>
    Public Sub Token_Button_Replaces_Selection()
        frm.Txt_Pattern.Text = "a.b"
        frm.Txt_Pattern.Select(1, 1)
        ' The selected "." at index 1 is replaced by the button's token, giving "a\db".
        frm.Btn_13.PerformClick()
        Assert.Equal("a\db", frm.Txt_Pattern.Text)
        Assert.Equal(4, frm.Txt_Pattern.SelectionStart)
    End Sub

    <Fact>
    Public Sub Match_Check()
        Assert.Equal("確認:正規表現文字列にマッチしました。", Check("abc", "b"))
        Assert.Equal("確認:正規表現文字列にマッチしません。", Check("ABC", "b"))
        frm.Chk_IgnoreCase.Checked = True
        Assert.Equal("確認:正規表現文字列にマッチしました。", Check("ABC", "b"))
    End Sub

    <Fact>
    Public Sub Match_Check_Errors()
        Assert.Equal("エラー:対象文字列を入力して下さい。", Check(" ", "b"))
        Assert.Equal("エラー:正規表現文字列を入力して下さい。", Check("abc", ""))
        ' The expected text comes from the runtime's own ArgumentException for "(", so the test
        ' does not hard-code that message.
        Dim expected = ""
        Try
            Text.RegularExpressions.Regex.IsMatch("abc", "(")
        Catch ex As ArgumentException
            expected = ex.Message
        End Try
        Assert.Equal("エラー:" & expected, Check("abc", "("))
    End Sub

    <Fact>
    Public Sub Replace_Shows_Form2()
        frm.Txt_Target.Text = "2026/12/15"
        frm.Txt_Pattern.Text = "(\d+)/(\d+)/(\d+)"
        frm.Txt_Replace.Text = "$3.$2.$1"
        Dim result = Assert.IsType(Of Form2)(Click_OK())
        ' The groups are reordered: $3=15, $2=12, $1=2026 gives "15.12.2026", which Form2 shows in
        ' Txt_Result.
        Assert.Equal("15.12.2026", result.Txt_Result.Text)
        frm.Chk_IgnoreCase.Checked = True
        frm.Txt_Pattern.Text = "X"
        frm.Txt_Replace.Text = "-"
        frm.Txt_Target.Text = "axbXc"
        ' With case ignored, "X" matches both "x" and "X", so "axbXc" becomes "a-b-c".
        Assert.Equal("a-b-c", Assert.IsType(Of Form2)(Click_OK()).Txt_Result.Text)
    End Sub
End Class
