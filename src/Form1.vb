' Loads a UTF-8 text file into TextBox2, either through the open dialog or by dropping it on the
' box, rewrites the text with regex passes and saves it to the path in TextBox3. Alpha_GO handles
' letters and !/? runs, Num_Go handles digits and yen amounts, and Specal_Go handles line starts
' and 「」 punctuation. Button1 runs all three passes in that order. The marker pair in
' GuruIn/GuruOut is shared by the wrapping replacers and is set by guruSet from the radio button.
' Every option is saved to My.Settings on closing and restored on load.
Imports System.Text.RegularExpressions

Public Class Form1
    ''' <summary>
    ''' Opening and closing markers that myReplacerGururin and myReplacerWideGururin put around a
    ''' match; only guruSet assigns them.
    ''' </summary>
    Dim GuruIn As String
    Dim GuruOut As String

    ''' <summary>
    ''' Only the first dropped path is read. Assigning TextBox1 raises TextBox1_TextChanged, which
    ''' proposes the output path in TextBox3.
    ''' </summary>
    Private Sub TextBox2_DragDrop(sender As Object, e As DragEventArgs) Handles TextBox2.DragDrop
        Dim files As Object = e.Data.GetData(DataFormats.FileDrop)
        Dim path As String = files(0)
        Dim sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding("UTF-8"))

        TextBox2.Text = sr.ReadToEnd()
        TextBox1.Text = path
        sr.Close()
    End Sub

    ''' <summary>
    ''' Only file drops get the Copy effect; for any other data the effect stays None and no drop
    ''' follows.
    ''' </summary>
    Private Sub TextBox2_DragEnter(sender As Object, e As DragEventArgs) Handles TextBox2.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Its two steps are independent and each works on the current TextBox2 text.
    ''' </summary>
    Sub Specal_Go()
        If CheckBox_sage.Checked Then
            ' The user's characters are escaped so that ], \, ^, [ or - in them stay plain
            ' characters of the class. Lines already starting with an ideographic space are
            ' skipped, so a second run does not indent twice.
            Dim pattern As String = "^[^　" & Regex.Replace(TextBox_SP_Word.Text, "[\\\[\]^-]", "\$&") & "]"
            TextBox2.Text = Regex.Replace(TextBox2.Text, pattern, "　$&", RegexOptions.Multiline)
        End If

        If CheckBox_marunuki.Checked Then
            ' Drops a full stop placed just before a closing bracket, so はい。」 becomes はい」.
            Dim marunuki As New Regex("。」")
            TextBox2.Text = marunuki.Replace(TextBox2.Text, "」")
        End If
    End Sub

    Private Sub Button_Go_gyoto_Click(sender As Object, e As EventArgs) Handles Button_Go_gyoto.Click
        Specal_Go()
    End Sub

    ''' <summary>
    ''' Runs three steps in order: single digits, then runs of exactly 1 to N digits, then yen
    ''' amounts, each step working on the previous one's output.
    ''' </summary>
    Sub Num_Go()

        If CheckBox_num1keta.Checked Then
            ' These patterns check the neighbours on each side without consuming them.
            Dim re As New Regex("(?<![0-9])[0-9](?![0-9])")
            If CheckBox_num1guru.Checked Then
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerWideGururin)
            Else
                ' Widened digits are fullwidth and no longer match [0-9], so the length loop below
                ' leaves them alone.
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerWide)
            End If
        Else
            If CheckBox_num1guru.Checked Then
                Dim re As New Regex("(?<![0-9])[0-9](?![0-9])")
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerGururin)
            End If
        End If

        ' With N = 2, the first pass wraps a lone 7 in the markers and the second wraps 12. Runs
        ' of three or more digits stay as they are.
        If NumericUpDown_keta.Value >= 1 Then
            For index = 1 To NumericUpDown_keta.Value
                Dim str As String = "(?<![0-9])[0-9]{" & index.ToString & "}(?![0-9])"

                Console.WriteLine(str)

                Dim re As New Regex(str)

                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerGururin)
            Next
        End If

        If CheckBox_Money.Checked Then

            ' Needs at least four digits, so 999円 is unchanged and 12345円 becomes 12,345円.
            Dim re As New Regex("[0-9]{4,}円")
            TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerMoney)
        End If

    End Sub

    Private Sub Button_go_suji_Click(sender As Object, e As EventArgs) Handles Button_go_suji.Click
        Num_Go()
    End Sub

    ''' <summary>
    ''' Callers' patterns check the boundaries without consuming them, so the whole match is changed.
    ''' </summary>
    Public Shared Function myReplacerWide(ByVal m As Match) As String
        Return StrConv(m.Value, VbStrConv.Wide)
    End Function

    Function myReplacerWideGururin(ByVal m As Match) As String
        Return GuruIn & StrConv(m.Value, VbStrConv.Wide) & GuruOut
    End Function

    Function myReplacerGururin(ByVal m As Match) As String
        Return GuruIn & m.Value & GuruOut
    End Function

    Function myReplacerMoney(ByVal m As Match) As String

        ' Strips the trailing 円 before parsing. A run too long for Long makes Long.Parse throw
        ' OverflowException.
        Dim value As Long = Long.Parse(m.Value.Substring(0, m.Value.Length - 1))
        ' The "#,0" format uses the current culture's group separator, and the stripped last
        ' character is reattached.
        Return value.ToString("#,0") & m.Value.Substring(m.Value.Length - 1, 1)

    End Function

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' The numeric boxes are stored as Int16 values.
        My.Settings.RadioGuruSpan = RadioButton_GuruSpan.Checked
        My.Settings.Check1Alpha = CheckBox_1Alpha.Checked
        My.Settings.Check1AlphaGru = CheckBox_1AlphaGuru.Checked
        My.Settings.NumAlpha = Convert.ToInt16(NumericUpDown_Alpha.Value)
        My.Settings.Check1Num = CheckBox_num1keta.Checked
        My.Settings.Check1NumGru = CheckBox_num1guru.Checked
        My.Settings.NumKeta = Convert.ToInt16(NumericUpDown_keta.Value)
        My.Settings.CheckMoney = CheckBox_Money.Checked
        My.Settings.CheckSage = CheckBox_sage.Checked
        My.Settings.SP_Word = TextBox_SP_Word.Text
        My.Settings.CheckMarunuki = CheckBox_marunuki.Checked
        My.Settings.NumExGuru = Convert.ToInt16(NumericUpDown_ExGuru.Value)
        My.Settings.Check1Exp = CheckBox_1Exp.Checked

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadioButton_GuruSpan.Checked = My.Settings.RadioGuruSpan
        CheckBox_1Alpha.Checked = My.Settings.Check1Alpha
        CheckBox_1AlphaGuru.Checked = My.Settings.Check1AlphaGru
        NumericUpDown_Alpha.Value = My.Settings.NumAlpha
        CheckBox_num1keta.Checked = My.Settings.Check1Num
        CheckBox_num1guru.Checked = My.Settings.Check1NumGru
        NumericUpDown_keta.Value = My.Settings.NumKeta
        CheckBox_Money.Checked = My.Settings.CheckMoney
        CheckBox_sage.Checked = My.Settings.CheckSage
        TextBox_SP_Word.Text = My.Settings.SP_Word
        CheckBox_marunuki.Checked = My.Settings.CheckMarunuki
        NumericUpDown_ExGuru.Value = My.Settings.NumExGuru
        CheckBox_1Exp.Checked = My.Settings.Check1Exp

        ' Setting the radio button raises CheckedChanged only when its value changes, so the
        ' markers are set here explicitly.
        guruSet()
        Dim version As Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
        Console.WriteLine(version)
        ' Appends the executing assembly's version to the existing Label8 caption.
        Label8.Text = Label8.Text & " - Version " & version.ToString()
    End Sub

    Private Sub guruSet()
        ' Chooses between the span form and the bracket form of the same marker pair.
        If RadioButton_GuruSpan.Checked = True Then
            GuruIn = "<span class=""tcy"">"
            GuruOut = "</span>"
        Else
            GuruIn = "[tcy]"
            GuruOut = "[/tcy]"
        End If
    End Sub

    Private Sub RadioButton_GuruSpan_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_GuruSpan.CheckedChanged
        guruSet()
    End Sub

    Private Sub CheckBox_num1keta_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_num1keta.CheckedChanged
        ' CheckBox_num1guru is usable only while CheckBox_num1keta is ticked; unticking clears it
        ' too.
        If CheckBox_num1keta.Checked Then
            CheckBox_num1guru.Enabled = True
        Else
            CheckBox_num1guru.Checked = False
            CheckBox_num1guru.Enabled = False
        End If
    End Sub

    Private Sub CheckBox_1Alpha_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_1Alpha.CheckedChanged
        If CheckBox_1Alpha.Checked Then
            CheckBox_1AlphaGuru.Enabled = True
        Else
            CheckBox_1AlphaGuru.Checked = False
            CheckBox_1AlphaGuru.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs single letters, then uppercase runs, then !/? runs, then lone !/? characters, with each
    ''' step working on the previous one's output.
    ''' </summary>
    Sub Alpha_GO()

        If CheckBox_1Alpha.Checked Then
            Dim re As New Regex("(?<![A-Za-z])[A-Za-z](?![A-Za-z])")
            If CheckBox_1AlphaGuru.Checked Then
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerWideGururin)
            Else
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerWide)
            End If
        Else
            If CheckBox_1AlphaGuru.Checked Then
                Dim re As New Regex("(?<![A-Za-z])[A-Za-z](?![A-Za-z])")
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerGururin)
            End If
        End If

        If NumericUpDown_Alpha.Value >= 1 Then
            For index = 1 To NumericUpDown_Alpha.Value
                ' Only uppercase letters count, but both cases mark the boundary. With N = 2, OK
                ' becomes ＯＫ, while Ok and ABC stay as they are.
                Dim str As String = "(?<![A-Za-z])[A-Z]{" & index.ToString & "}(?![A-Za-z])"

                Console.WriteLine(str)

                Dim re As New Regex(str)
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerWide)
            Next
        End If

        If NumericUpDown_ExGuru.Value >= 1 Then
            For index = 1 To NumericUpDown_ExGuru.Value
                ' With N = 2, both ! and !? are wrapped, while !!! is not.
                Dim str As String = "(?<![!?])[!?]{" & index.ToString & "}(?![!?])"

                Console.WriteLine(str)

                Dim re As New Regex(str)
                TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerGururin)
            Next
        End If

        If CheckBox_1Exp.Checked Then
            ' The markers contain no ! or ?, so a character wrapped above still matches here and
            ' is widened inside its markers.
            Dim re As New Regex("(?<![!?])[!?](?![!?])")
            TextBox2.Text = re.Replace(TextBox2.Text, AddressOf myReplacerWide)
        End If

    End Sub

    Private Sub Button_go_alpha_Click(sender As Object, e As EventArgs) Handles Button_go_alpha.Click
        Alpha_GO()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim ofd As New OpenFileDialog With {
           .FileName = "original.txt",
           .InitialDirectory = "C:\",
           .Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*",
           .FilterIndex = 1,
           .Title = "開くファイルを選択してください",
           .RestoreDirectory = True,
           .CheckFileExists = True,
           .CheckPathExists = True}

        ' When the dialog is cancelled, the text boxes are left unchanged.
        If ofd.ShowDialog() = DialogResult.OK Then
            Console.WriteLine(ofd.FileName)
            TextBox1.Text = ofd.FileName

            Dim sr As New System.IO.StreamReader(ofd.FileName, System.Text.Encoding.GetEncoding("UTF-8"))

            'fileを読んで一気にTextBox2に表示させる
            TextBox2.Text = sr.ReadToEnd()

            'ファイルを閉じる
            sr.Close()

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Letters go first, then digits, then the line-start and punctuation pass.
        Alpha_GO()
        Num_Go()
        Specal_Go()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        textOutput()
        ' The message appears only after textOutput returns, so a failed write shows no message.
        MsgBox(TextBox3.Text & " を保存しました。")

    End Sub

    Sub textOutput()

        Dim fileWriter As System.IO.StreamWriter
        ' False overwrites any existing file at that path rather than appending to it.
        fileWriter = New System.IO.StreamWriter(TextBox3.Text, False, System.Text.Encoding.GetEncoding("UTF-8"))

        fileWriter.Write(TextBox2.Text)

        fileWriter.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        ' For C:\a\b.txt this gives C:\a\b_mod.txt, and for C:\a\b.md it gives C:\a\b.md_mod.txt.
        ' The comparison is case-sensitive, so .TXT takes the second branch, and a path of four
        ' characters or fewer leaves TextBox3 unchanged.
        If TextBox1.Text.Length > 4 Then
            Dim tail As String = TextBox1.Text.Substring(TextBox1.Text.Length - 4, 4)
            If tail = ".txt" Then
                TextBox3.Text = TextBox1.Text.Substring(0, TextBox1.Text.Length - 4) & "_mod.txt"
            Else
                TextBox3.Text = TextBox1.Text & "_mod.txt"
            End If
        End If

    End Sub

End Class
