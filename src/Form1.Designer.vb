<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_go_alpha = New System.Windows.Forms.Button()
        Me.CheckBox_NumAlphaGru = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Alpha = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_1AlphaGuru = New System.Windows.Forms.CheckBox()
        Me.CheckBox_1Alpha = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RadioButton_guruBCCKS = New System.Windows.Forms.RadioButton()
        Me.RadioButton_GuruSpan = New System.Windows.Forms.RadioButton()
        Me.CheckBox_marunuki = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sage = New System.Windows.Forms.CheckBox()
        Me.CheckBox_num1guru = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_go_suji = New System.Windows.Forms.Button()
        Me.CheckBox_Money = New System.Windows.Forms.CheckBox()
        Me.CheckBox_num1keta = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_keta = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_SP_Word = New System.Windows.Forms.TextBox()
        Me.Button_Go_gyoto = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown_ExGuru = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox_1Exp = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown_Alpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown_keta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown_ExGuru, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(67, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(478, 19)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "Input File"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "InputFile"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox_1Exp)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_ExGuru)
        Me.GroupBox1.Controls.Add(Me.Button_go_alpha)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_Alpha)
        Me.GroupBox1.Controls.Add(Me.CheckBox_1AlphaGuru)
        Me.GroupBox1.Controls.Add(Me.CheckBox_1Alpha)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 86)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 116)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "①半角アルファベットと記号の処理"
        '
        'Button_go_alpha
        '
        Me.Button_go_alpha.Location = New System.Drawing.Point(238, 90)
        Me.Button_go_alpha.Name = "Button_go_alpha"
        Me.Button_go_alpha.Size = New System.Drawing.Size(75, 23)
        Me.Button_go_alpha.TabIndex = 5
        Me.Button_go_alpha.Text = "①実行"
        Me.Button_go_alpha.UseVisualStyleBackColor = True
        '
        'CheckBox_NumAlphaGru
        '
        Me.CheckBox_NumAlphaGru.AutoSize = True
        Me.CheckBox_NumAlphaGru.Enabled = False
        Me.CheckBox_NumAlphaGru.Location = New System.Drawing.Point(298, 129)
        Me.CheckBox_NumAlphaGru.Name = "CheckBox_NumAlphaGru"
        Me.CheckBox_NumAlphaGru.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox_NumAlphaGru.TabIndex = 4
        Me.CheckBox_NumAlphaGru.Text = "＋ぐるりんする？"
        Me.CheckBox_NumAlphaGru.UseVisualStyleBackColor = True
        Me.CheckBox_NumAlphaGru.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(78, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "文字までの連続した大文字は全角にする"
        Me.ToolTip1.SetToolTip(Me.Label2, "OKやSOS等、大文字が並んでいたら全角にする")
        '
        'NumericUpDown_Alpha
        '
        Me.NumericUpDown_Alpha.Location = New System.Drawing.Point(13, 41)
        Me.NumericUpDown_Alpha.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_Alpha.Name = "NumericUpDown_Alpha"
        Me.NumericUpDown_Alpha.Size = New System.Drawing.Size(59, 19)
        Me.NumericUpDown_Alpha.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_Alpha, "大文字のみなので注意。")
        '
        'CheckBox_1AlphaGuru
        '
        Me.CheckBox_1AlphaGuru.AutoSize = True
        Me.CheckBox_1AlphaGuru.Enabled = False
        Me.CheckBox_1AlphaGuru.Location = New System.Drawing.Point(160, 20)
        Me.CheckBox_1AlphaGuru.Name = "CheckBox_1AlphaGuru"
        Me.CheckBox_1AlphaGuru.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox_1AlphaGuru.TabIndex = 1
        Me.CheckBox_1AlphaGuru.Text = "＋ぐるりんする？"
        Me.CheckBox_1AlphaGuru.UseVisualStyleBackColor = True
        '
        'CheckBox_1Alpha
        '
        Me.CheckBox_1Alpha.AutoSize = True
        Me.CheckBox_1Alpha.Location = New System.Drawing.Point(13, 20)
        Me.CheckBox_1Alpha.Name = "CheckBox_1Alpha"
        Me.CheckBox_1Alpha.Size = New System.Drawing.Size(141, 16)
        Me.CheckBox_1Alpha.TabIndex = 0
        Me.CheckBox_1Alpha.Text = "一文字だけは全角にする"
        Me.ToolTip1.SetToolTip(Me.CheckBox_1Alpha, "1文字だけアルファベットがあった場合全角にする（小文字もするので注意）")
        Me.CheckBox_1Alpha.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        '
        'RadioButton_guruBCCKS
        '
        Me.RadioButton_guruBCCKS.AutoSize = True
        Me.RadioButton_guruBCCKS.Location = New System.Drawing.Point(197, 18)
        Me.RadioButton_guruBCCKS.Name = "RadioButton_guruBCCKS"
        Me.RadioButton_guruBCCKS.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton_guruBCCKS.TabIndex = 1
        Me.RadioButton_guruBCCKS.Text = "[tcy][/tcy]"
        Me.ToolTip1.SetToolTip(Me.RadioButton_guruBCCKS, "BCCKS等の簡易タグ")
        Me.RadioButton_guruBCCKS.UseVisualStyleBackColor = True
        '
        'RadioButton_GuruSpan
        '
        Me.RadioButton_GuruSpan.AutoSize = True
        Me.RadioButton_GuruSpan.Checked = True
        Me.RadioButton_GuruSpan.Location = New System.Drawing.Point(23, 18)
        Me.RadioButton_GuruSpan.Name = "RadioButton_GuruSpan"
        Me.RadioButton_GuruSpan.Size = New System.Drawing.Size(166, 16)
        Me.RadioButton_GuruSpan.TabIndex = 0
        Me.RadioButton_GuruSpan.TabStop = True
        Me.RadioButton_GuruSpan.Text = "<span class=""tcy""></span>"
        Me.ToolTip1.SetToolTip(Me.RadioButton_GuruSpan, "一般的なePub書式")
        Me.RadioButton_GuruSpan.UseVisualStyleBackColor = True
        '
        'CheckBox_marunuki
        '
        Me.CheckBox_marunuki.AutoSize = True
        Me.CheckBox_marunuki.Checked = True
        Me.CheckBox_marunuki.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_marunuki.Location = New System.Drawing.Point(16, 55)
        Me.CheckBox_marunuki.Name = "CheckBox_marunuki"
        Me.CheckBox_marunuki.Size = New System.Drawing.Size(117, 16)
        Me.CheckBox_marunuki.TabIndex = 1
        Me.CheckBox_marunuki.Text = """。」""からは""。""ぬき"
        Me.ToolTip1.SetToolTip(Me.CheckBox_marunuki, "セリフ末尾の""。""を削除")
        Me.CheckBox_marunuki.UseVisualStyleBackColor = True
        '
        'CheckBox_sage
        '
        Me.CheckBox_sage.AutoSize = True
        Me.CheckBox_sage.Checked = True
        Me.CheckBox_sage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sage.Location = New System.Drawing.Point(16, 17)
        Me.CheckBox_sage.Name = "CheckBox_sage"
        Me.CheckBox_sage.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_sage.TabIndex = 0
        Me.CheckBox_sage.Text = "行頭は一字さげ"
        Me.ToolTip1.SetToolTip(Me.CheckBox_sage, """「""は除く")
        Me.CheckBox_sage.UseVisualStyleBackColor = True
        '
        'CheckBox_num1guru
        '
        Me.CheckBox_num1guru.AutoSize = True
        Me.CheckBox_num1guru.Enabled = False
        Me.CheckBox_num1guru.Location = New System.Drawing.Point(71, 31)
        Me.CheckBox_num1guru.Name = "CheckBox_num1guru"
        Me.CheckBox_num1guru.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox_num1guru.TabIndex = 8
        Me.CheckBox_num1guru.Text = "＋ぐるりんする？"
        Me.ToolTip1.SetToolTip(Me.CheckBox_num1guru, "全角化と同時にぐるりんするかどうか")
        Me.CheckBox_num1guru.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(75, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "桁以下はぐるりん"
        Me.ToolTip1.SetToolTip(Me.Label3, "半角数字でｎ桁以下はぐるりん")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.CheckBox_num1guru)
        Me.GroupBox2.Controls.Add(Me.Button_go_suji)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Money)
        Me.GroupBox2.Controls.Add(Me.CheckBox_num1keta)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_keta)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 131)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "②半角数字の処理"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "半角"
        '
        'Button_go_suji
        '
        Me.Button_go_suji.Location = New System.Drawing.Point(97, 102)
        Me.Button_go_suji.Name = "Button_go_suji"
        Me.Button_go_suji.Size = New System.Drawing.Size(75, 23)
        Me.Button_go_suji.TabIndex = 7
        Me.Button_go_suji.Text = "②実行"
        Me.Button_go_suji.UseVisualStyleBackColor = True
        '
        'CheckBox_Money
        '
        Me.CheckBox_Money.AutoSize = True
        Me.CheckBox_Money.Location = New System.Drawing.Point(13, 81)
        Me.CheckBox_Money.Name = "CheckBox_Money"
        Me.CheckBox_Money.Size = New System.Drawing.Size(149, 16)
        Me.CheckBox_Money.TabIndex = 6
        Me.CheckBox_Money.Text = "金額っぽいのには桁区切り"
        Me.ToolTip1.SetToolTip(Me.CheckBox_Money, "4桁以上で後に円がある半角数字の連なりに3桁ごとに,をつけます")
        Me.CheckBox_Money.UseVisualStyleBackColor = True
        '
        'CheckBox_num1keta
        '
        Me.CheckBox_num1keta.AutoSize = True
        Me.CheckBox_num1keta.Location = New System.Drawing.Point(12, 18)
        Me.CheckBox_num1keta.Name = "CheckBox_num1keta"
        Me.CheckBox_num1keta.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_num1keta.TabIndex = 5
        Me.CheckBox_num1keta.Text = "一桁数字は全角化"
        Me.CheckBox_num1keta.UseVisualStyleBackColor = True
        '
        'NumericUpDown_keta
        '
        Me.NumericUpDown_keta.Location = New System.Drawing.Point(38, 52)
        Me.NumericUpDown_keta.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_keta.Name = "NumericUpDown_keta"
        Me.NumericUpDown_keta.Size = New System.Drawing.Size(30, 19)
        Me.NumericUpDown_keta.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton_guruBCCKS)
        Me.GroupBox3.Controls.Add(Me.RadioButton_GuruSpan)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(320, 46)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ぐるりんタグはどっち？"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.TextBox_SP_Word)
        Me.GroupBox4.Controls.Add(Me.Button_Go_gyoto)
        Me.GroupBox4.Controls.Add(Me.CheckBox_marunuki)
        Me.GroupBox4.Controls.Add(Me.CheckBox_sage)
        Me.GroupBox4.Location = New System.Drawing.Point(198, 208)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(136, 100)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "③行頭処理など"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "※"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(98, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "は除く"
        '
        'TextBox_SP_Word
        '
        Me.TextBox_SP_Word.Location = New System.Drawing.Point(39, 31)
        Me.TextBox_SP_Word.Name = "TextBox_SP_Word"
        Me.TextBox_SP_Word.Size = New System.Drawing.Size(58, 19)
        Me.TextBox_SP_Word.TabIndex = 3
        Me.TextBox_SP_Word.Text = "「【『＜－※"
        '
        'Button_Go_gyoto
        '
        Me.Button_Go_gyoto.Location = New System.Drawing.Point(49, 72)
        Me.Button_Go_gyoto.Name = "Button_Go_gyoto"
        Me.Button_Go_gyoto.Size = New System.Drawing.Size(75, 23)
        Me.Button_Go_gyoto.TabIndex = 2
        Me.Button_Go_gyoto.Text = "③実行"
        Me.Button_Go_gyoto.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.AllowDrop = True
        Me.TextBox2.Location = New System.Drawing.Point(340, 36)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(265, 303)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(551, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(54, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "OPEN"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(198, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 25)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "①～③まとめて実行"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(538, 347)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "OUTPUT"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 351)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "OutputFile"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(67, 349)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(465, 19)
        Me.TextBox3.TabIndex = 11
        Me.TextBox3.Text = "OutputFile.txt"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(402, 371)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 12)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "(c)Example Studio 2015"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown_ExGuru
        '
        Me.NumericUpDown_ExGuru.Location = New System.Drawing.Point(13, 69)
        Me.NumericUpDown_ExGuru.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_ExGuru.Name = "NumericUpDown_ExGuru"
        Me.NumericUpDown_ExGuru.Size = New System.Drawing.Size(59, 19)
        Me.NumericUpDown_ExGuru.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.NumericUpDown_ExGuru, "大文字のみなので注意。")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(79, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 12)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "文字までの連続した""！""と""？""はぐるりんする"
        Me.ToolTip1.SetToolTip(Me.Label9, "！！や？？、！？など。")
        '
        'CheckBox_1Exp
        '
        Me.CheckBox_1Exp.AutoSize = True
        Me.CheckBox_1Exp.Location = New System.Drawing.Point(13, 94)
        Me.CheckBox_1Exp.Name = "CheckBox_1Exp"
        Me.CheckBox_1Exp.Size = New System.Drawing.Size(207, 16)
        Me.CheckBox_1Exp.TabIndex = 8
        Me.CheckBox_1Exp.Text = "一文字だけの""！""、""？""は全角にする"
        Me.ToolTip1.SetToolTip(Me.CheckBox_1Exp, "上のぐるりんと併用OK")
        Me.CheckBox_1Exp.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 392)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBox_NumAlphaGru)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Madoka Text Converter (簡易版)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown_Alpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown_keta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown_ExGuru, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_1Alpha As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_1AlphaGuru As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Alpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_NumAlphaGru As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_guruBCCKS As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_GuruSpan As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_num1keta As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_keta As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_Money As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_marunuki As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_sage As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button_Go_gyoto As System.Windows.Forms.Button
    Friend WithEvents Button_go_suji As System.Windows.Forms.Button
    Friend WithEvents CheckBox_num1guru As System.Windows.Forms.CheckBox
    Friend WithEvents Button_go_alpha As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SP_Word As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_ExGuru As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_1Exp As System.Windows.Forms.CheckBox

End Class
