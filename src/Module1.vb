''' <summary>
''' frm_main と Form2 で共有する変数
''' </summary>
Module Module1
    'テンプレート一覧作成中フラグ
    Public Comb_Making As Boolean
    '置換結果
    Public Replace_text As String
End Module
