<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_Target = New System.Windows.Forms.TextBox()
        Me.Txt_Pattern = New System.Windows.Forms.TextBox()
        Me.Txt_Replace = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Comb_Pattern = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_1 = New System.Windows.Forms.Button()
        Me.Btn_2 = New System.Windows.Forms.Button()
        Me.Btn_3 = New System.Windows.Forms.Button()
        Me.Btn_4 = New System.Windows.Forms.Button()
        Me.Btn_5 = New System.Windows.Forms.Button()
        Me.Btn_6 = New System.Windows.Forms.Button()
        Me.Btn_7 = New System.Windows.Forms.Button()
        Me.Btn_8 = New System.Windows.Forms.Button()
        Me.Btn_9 = New System.Windows.Forms.Button()
        Me.Btn_10 = New System.Windows.Forms.Button()
        Me.Btn_11 = New System.Windows.Forms.Button()
        Me.Btn_12 = New System.Windows.Forms.Button()
        Me.Btn_13 = New System.Windows.Forms.Button()
        Me.Btn_14 = New System.Windows.Forms.Button()
        Me.Btn_15 = New System.Windows.Forms.Button()
        Me.Btn_16 = New System.Windows.Forms.Button()
        Me.Btn_17 = New System.Windows.Forms.Button()
        Me.Btn_18 = New System.Windows.Forms.Button()
        Me.Btn_19 = New System.Windows.Forms.Button()
        Me.Btn_20 = New System.Windows.Forms.Button()
        Me.Btn_21 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Chk_IgnoreCase = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Btn_OK
        '
        Me.Btn_OK.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_OK.Location = New System.Drawing.Point(528, 456)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(112, 44)
        Me.Btn_OK.TabIndex = 3
        Me.Btn_OK.Text = "チェック"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "【対象文字列】"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "【正規表現文字列】"
        '
        'Txt_Target
        '
        Me.Txt_Target.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Target.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_Target.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Txt_Target.Location = New System.Drawing.Point(12, 24)
        Me.Txt_Target.Multiline = True
        Me.Txt_Target.Name = "Txt_Target"
        Me.Txt_Target.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Target.Size = New System.Drawing.Size(628, 108)
        Me.Txt_Target.TabIndex = 0
        '
        'Txt_Pattern
        '
        Me.Txt_Pattern.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Pattern.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_Pattern.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Pattern.Location = New System.Drawing.Point(12, 204)
        Me.Txt_Pattern.Multiline = True
        Me.Txt_Pattern.Name = "Txt_Pattern"
        Me.Txt_Pattern.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Pattern.Size = New System.Drawing.Size(628, 108)
        Me.Txt_Pattern.TabIndex = 1
        '
        'Txt_Replace
        '
        Me.Txt_Replace.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Replace.Location = New System.Drawing.Point(16, 340)
        Me.Txt_Replace.Multiline = True
        Me.Txt_Replace.Name = "Txt_Replace"
        Me.Txt_Replace.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Replace.Size = New System.Drawing.Size(624, 108)
        Me.Txt_Replace.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 320)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "【置換文字列】"
        '
        'Comb_Pattern
        '
        Me.Comb_Pattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comb_Pattern.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Comb_Pattern.FormattingEnabled = True
        Me.Comb_Pattern.Location = New System.Drawing.Point(120, 156)
        Me.Comb_Pattern.Name = "Comb_Pattern"
        Me.Comb_Pattern.Size = New System.Drawing.Size(144, 21)
        Me.Comb_Pattern.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ 明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "テンプレート："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 456)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(298, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "「置換文字列」が未入力の場合、正規表現チェックになります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「置換文字列」を指定した場" & _
            "合は、置換結果を表示します。"
        '
        'Btn_1
        '
        Me.Btn_1.Location = New System.Drawing.Point(12, 180)
        Me.Btn_1.Name = "Btn_1"
        Me.Btn_1.Size = New System.Drawing.Size(28, 24)
        Me.Btn_1.TabIndex = 8
        Me.Btn_1.Text = "."
        Me.ToolTip1.SetToolTip(Me.Btn_1, "任意の１文字")
        Me.Btn_1.UseVisualStyleBackColor = True
        '
        'Btn_2
        '
        Me.Btn_2.Location = New System.Drawing.Point(40, 180)
        Me.Btn_2.Name = "Btn_2"
        Me.Btn_2.Size = New System.Drawing.Size(28, 24)
        Me.Btn_2.TabIndex = 9
        Me.Btn_2.Text = "*"
        Me.ToolTip1.SetToolTip(Me.Btn_2, "前の文字の０回以上繰り返し")
        Me.Btn_2.UseVisualStyleBackColor = True
        '
        'Btn_3
        '
        Me.Btn_3.Location = New System.Drawing.Point(68, 180)
        Me.Btn_3.Name = "Btn_3"
        Me.Btn_3.Size = New System.Drawing.Size(28, 24)
        Me.Btn_3.TabIndex = 10
        Me.Btn_3.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Btn_3, "前の文字の1回以上繰り返し")
        Me.Btn_3.UseVisualStyleBackColor = True
        '
        'Btn_4
        '
        Me.Btn_4.Location = New System.Drawing.Point(96, 180)
        Me.Btn_4.Name = "Btn_4"
        Me.Btn_4.Size = New System.Drawing.Size(28, 24)
        Me.Btn_4.TabIndex = 11
        Me.Btn_4.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Btn_4, "前の文字が無し、または1回")
        Me.Btn_4.UseVisualStyleBackColor = True
        '
        'Btn_5
        '
        Me.Btn_5.Location = New System.Drawing.Point(124, 180)
        Me.Btn_5.Name = "Btn_5"
        Me.Btn_5.Size = New System.Drawing.Size(28, 24)
        Me.Btn_5.TabIndex = 12
        Me.Btn_5.Text = "^"
        Me.ToolTip1.SetToolTip(Me.Btn_5, "先頭")
        Me.Btn_5.UseVisualStyleBackColor = True
        '
        'Btn_6
        '
        Me.Btn_6.Location = New System.Drawing.Point(152, 180)
        Me.Btn_6.Name = "Btn_6"
        Me.Btn_6.Size = New System.Drawing.Size(28, 24)
        Me.Btn_6.TabIndex = 13
        Me.Btn_6.Text = "$"
        Me.ToolTip1.SetToolTip(Me.Btn_6, "最後")
        Me.Btn_6.UseVisualStyleBackColor = True
        '
        'Btn_7
        '
        Me.Btn_7.Location = New System.Drawing.Point(180, 180)
        Me.Btn_7.Name = "Btn_7"
        Me.Btn_7.Size = New System.Drawing.Size(28, 24)
        Me.Btn_7.TabIndex = 14
        Me.Btn_7.Text = "|"
        Me.ToolTip1.SetToolTip(Me.Btn_7, "または")
        Me.Btn_7.UseVisualStyleBackColor = True
        '
        'Btn_8
        '
        Me.Btn_8.Location = New System.Drawing.Point(208, 180)
        Me.Btn_8.Name = "Btn_8"
        Me.Btn_8.Size = New System.Drawing.Size(28, 24)
        Me.Btn_8.TabIndex = 15
        Me.Btn_8.Text = "[ ]"
        Me.ToolTip1.SetToolTip(Me.Btn_8, "[ ] 内に含まれる１文字")
        Me.Btn_8.UseVisualStyleBackColor = True
        '
        'Btn_9
        '
        Me.Btn_9.Location = New System.Drawing.Point(236, 180)
        Me.Btn_9.Name = "Btn_9"
        Me.Btn_9.Size = New System.Drawing.Size(32, 24)
        Me.Btn_9.TabIndex = 16
        Me.Btn_9.Text = "[^ ]"
        Me.ToolTip1.SetToolTip(Me.Btn_9, "[ ] 内に含まれない１文字")
        Me.Btn_9.UseVisualStyleBackColor = True
        '
        'Btn_10
        '
        Me.Btn_10.Location = New System.Drawing.Point(268, 180)
        Me.Btn_10.Name = "Btn_10"
        Me.Btn_10.Size = New System.Drawing.Size(32, 24)
        Me.Btn_10.TabIndex = 17
        Me.Btn_10.Text = "{n}"
        Me.ToolTip1.SetToolTip(Me.Btn_10, "直前の文字がn個" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(n を数字に置き換えて下さい。）")
        Me.Btn_10.UseVisualStyleBackColor = True
        '
        'Btn_11
        '
        Me.Btn_11.Location = New System.Drawing.Point(300, 180)
        Me.Btn_11.Name = "Btn_11"
        Me.Btn_11.Size = New System.Drawing.Size(40, 24)
        Me.Btn_11.TabIndex = 18
        Me.Btn_11.Text = "{n,m}"
        Me.ToolTip1.SetToolTip(Me.Btn_11, "直前の文字がn個～m個" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(n,m を数字に置き換えて下さい。）")
        Me.Btn_11.UseVisualStyleBackColor = True
        '
        'Btn_12
        '
        Me.Btn_12.Location = New System.Drawing.Point(340, 180)
        Me.Btn_12.Name = "Btn_12"
        Me.Btn_12.Size = New System.Drawing.Size(28, 24)
        Me.Btn_12.TabIndex = 19
        Me.Btn_12.Text = "( )"
        Me.ToolTip1.SetToolTip(Me.Btn_12, "グループ化")
        Me.Btn_12.UseVisualStyleBackColor = True
        '
        'Btn_13
        '
        Me.Btn_13.Location = New System.Drawing.Point(368, 180)
        Me.Btn_13.Name = "Btn_13"
        Me.Btn_13.Size = New System.Drawing.Size(28, 24)
        Me.Btn_13.TabIndex = 20
        Me.Btn_13.Text = "\d"
        Me.ToolTip1.SetToolTip(Me.Btn_13, "数字")
        Me.Btn_13.UseVisualStyleBackColor = True
        '
        'Btn_14
        '
        Me.Btn_14.Location = New System.Drawing.Point(396, 180)
        Me.Btn_14.Name = "Btn_14"
        Me.Btn_14.Size = New System.Drawing.Size(28, 24)
        Me.Btn_14.TabIndex = 21
        Me.Btn_14.Text = "\D"
        Me.ToolTip1.SetToolTip(Me.Btn_14, "数字以外")
        Me.Btn_14.UseVisualStyleBackColor = True
        '
        'Btn_15
        '
        Me.Btn_15.Location = New System.Drawing.Point(424, 180)
        Me.Btn_15.Name = "Btn_15"
        Me.Btn_15.Size = New System.Drawing.Size(28, 24)
        Me.Btn_15.TabIndex = 22
        Me.Btn_15.Text = "\w"
        Me.ToolTip1.SetToolTip(Me.Btn_15, "英数字")
        Me.Btn_15.UseVisualStyleBackColor = True
        '
        'Btn_16
        '
        Me.Btn_16.Location = New System.Drawing.Point(452, 180)
        Me.Btn_16.Name = "Btn_16"
        Me.Btn_16.Size = New System.Drawing.Size(28, 24)
        Me.Btn_16.TabIndex = 23
        Me.Btn_16.Text = "\W"
        Me.ToolTip1.SetToolTip(Me.Btn_16, "英数字以外")
        Me.Btn_16.UseVisualStyleBackColor = True
        '
        'Btn_17
        '
        Me.Btn_17.Location = New System.Drawing.Point(480, 180)
        Me.Btn_17.Name = "Btn_17"
        Me.Btn_17.Size = New System.Drawing.Size(28, 24)
        Me.Btn_17.TabIndex = 24
        Me.Btn_17.Text = "\n"
        Me.ToolTip1.SetToolTip(Me.Btn_17, "改行")
        Me.Btn_17.UseVisualStyleBackColor = True
        '
        'Btn_18
        '
        Me.Btn_18.Location = New System.Drawing.Point(508, 180)
        Me.Btn_18.Name = "Btn_18"
        Me.Btn_18.Size = New System.Drawing.Size(28, 24)
        Me.Btn_18.TabIndex = 25
        Me.Btn_18.Text = "\t"
        Me.ToolTip1.SetToolTip(Me.Btn_18, "タブ")
        Me.Btn_18.UseVisualStyleBackColor = True
        '
        'Btn_19
        '
        Me.Btn_19.Location = New System.Drawing.Point(536, 180)
        Me.Btn_19.Name = "Btn_19"
        Me.Btn_19.Size = New System.Drawing.Size(28, 24)
        Me.Btn_19.TabIndex = 26
        Me.Btn_19.Text = "\s"
        Me.ToolTip1.SetToolTip(Me.Btn_19, "タブ、スペース、改行")
        Me.Btn_19.UseVisualStyleBackColor = True
        '
        'Btn_20
        '
        Me.Btn_20.Location = New System.Drawing.Point(564, 180)
        Me.Btn_20.Name = "Btn_20"
        Me.Btn_20.Size = New System.Drawing.Size(28, 24)
        Me.Btn_20.TabIndex = 27
        Me.Btn_20.Text = "\S"
        Me.ToolTip1.SetToolTip(Me.Btn_20, "タブ、スペース、改行以外")
        Me.Btn_20.UseVisualStyleBackColor = True
        '
        'Btn_21
        '
        Me.Btn_21.Location = New System.Drawing.Point(592, 180)
        Me.Btn_21.Name = "Btn_21"
        Me.Btn_21.Size = New System.Drawing.Size(28, 24)
        Me.Btn_21.TabIndex = 28
        Me.Btn_21.Text = "\b"
        Me.ToolTip1.SetToolTip(Me.Btn_21, "単語境界の空文字")
        Me.Btn_21.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 504)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(652, 20)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Copyright(c) Fenrerio. All Right Reserved."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_IgnoreCase
        '
        Me.Chk_IgnoreCase.Location = New System.Drawing.Point(364, 464)
        Me.Chk_IgnoreCase.Name = "Chk_IgnoreCase"
        Me.Chk_IgnoreCase.Size = New System.Drawing.Size(160, 24)
        Me.Chk_IgnoreCase.TabIndex = 29
        Me.Chk_IgnoreCase.Text = "大文字小文字を区別しない"
        Me.Chk_IgnoreCase.UseVisualStyleBackColor = True
        '
        'frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 524)
        Me.Controls.Add(Me.Chk_IgnoreCase)
        Me.Controls.Add(Me.Btn_21)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Btn_20)
        Me.Controls.Add(Me.Btn_19)
        Me.Controls.Add(Me.Btn_18)
        Me.Controls.Add(Me.Btn_17)
        Me.Controls.Add(Me.Btn_16)
        Me.Controls.Add(Me.Btn_15)
        Me.Controls.Add(Me.Btn_14)
        Me.Controls.Add(Me.Btn_13)
        Me.Controls.Add(Me.Btn_12)
        Me.Controls.Add(Me.Btn_11)
        Me.Controls.Add(Me.Btn_10)
        Me.Controls.Add(Me.Btn_9)
        Me.Controls.Add(Me.Btn_8)
        Me.Controls.Add(Me.Btn_7)
        Me.Controls.Add(Me.Btn_6)
        Me.Controls.Add(Me.Btn_5)
        Me.Controls.Add(Me.Btn_4)
        Me.Controls.Add(Me.Btn_3)
        Me.Controls.Add(Me.Btn_2)
        Me.Controls.Add(Me.Btn_1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Comb_Pattern)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txt_Replace)
        Me.Controls.Add(Me.Txt_Pattern)
        Me.Controls.Add(Me.Txt_Target)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "正規表現テスト(Ver.1.02)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Target As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Pattern As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Replace As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Comb_Pattern As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_4 As System.Windows.Forms.Button
    Friend WithEvents Btn_5 As System.Windows.Forms.Button
    Friend WithEvents Btn_6 As System.Windows.Forms.Button
    Friend WithEvents Btn_7 As System.Windows.Forms.Button
    Friend WithEvents Btn_8 As System.Windows.Forms.Button
    Friend WithEvents Btn_9 As System.Windows.Forms.Button
    Friend WithEvents Btn_10 As System.Windows.Forms.Button
    Friend WithEvents Btn_11 As System.Windows.Forms.Button
    Friend WithEvents Btn_12 As System.Windows.Forms.Button
    Friend WithEvents Btn_13 As System.Windows.Forms.Button
    Friend WithEvents Btn_14 As System.Windows.Forms.Button
    Friend WithEvents Btn_15 As System.Windows.Forms.Button
    Friend WithEvents Btn_16 As System.Windows.Forms.Button
    Friend WithEvents Btn_17 As System.Windows.Forms.Button
    Friend WithEvents Btn_18 As System.Windows.Forms.Button
    Friend WithEvents Btn_19 As System.Windows.Forms.Button
    Friend WithEvents Btn_20 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Btn_21 As System.Windows.Forms.Button
    Friend WithEvents Chk_IgnoreCase As System.Windows.Forms.CheckBox
End Class
