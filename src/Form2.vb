''' <summary>
''' Form that shows the result of the replacement made in frm_main.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '置換結果表示
        Txt_Result.Text = Replace_text
    End Sub
End Class
