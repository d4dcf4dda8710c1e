''' <summary>
''' Drives Form1 the way a user would: it sets check boxes, radio buttons, numeric fields and text,
''' clicks buttons with PerformClick, and reads the result back from TextBox2. TextBox1 holds the
''' input path and TextBox3 the output path derived from it. Each test builds its own shown form and
''' disposes it with Using. Options survive from one form to the next, so one test's choices can
''' carry into a later form.
''' </summary>
Public Class Form1Tests

    ' Form1 created and shown, as My.Application does it at the start.
    Private Shared Function ShownForm() As Form1
        ' Show raises the Load event, so anything the form sets up there is in place before a test
        ' reads its controls.
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Start_ShowsVersionAndSampleText()
        Using form = ShownForm()
            Assert.EndsWith("(c)Example Studio 2015 - Version 1.0.0.0", form.Label8.Text)
            Assert.StartsWith("「明日は12月25日だね!?」", form.TextBox2.Text)
            ' The check box starts from the stored CheckSage setting, which the Options test shows
            ' is kept across forms.
            Assert.Equal(Global.WindowsApplication1.My.Settings.CheckSage, form.CheckBox_sage.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub DroppedFile_IsReadAndNamesTheOutput()
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "novel.txt")
        ' UTF8Encoding(False) writes no byte order mark, so the file holds only the encoded text
        ' that the drop must read back.
        File.WriteAllText(path, "吾輩は猫である。", New System.Text.UTF8Encoding(False))
        Using form = ShownForm()
            Dim data As New DataObject(DataFormats.FileDrop, New String() {path})
            ' OnDragDrop is protected on Control, so it is reached by reflection and called on
            ' TextBox2 with a FileDrop payload, as if the file were dropped there.
            Dim onDragDrop = GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            onDragDrop.Invoke(form.TextBox2, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
            Assert.Equal("吾輩は猫である。", form.TextBox2.Text)
            Assert.Equal(path, form.TextBox1.Text)
            ' A .txt name has its extension replaced, turning novel.txt into novel_mod.txt, while
            ' notes.md keeps its whole name and gains _mod.txt; TextBox3 follows each change to
            ' TextBox1.
            Assert.Equal(System.IO.Path.Combine(System.IO.Path.GetTempPath(), "novel_mod.txt"), form.TextBox3.Text)
            form.TextBox1.Text = "notes.md"
            Assert.Equal("notes.md_mod.txt", form.TextBox3.Text)
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub TagStyle_FollowsTheRadioButtons()
        Using form = ShownForm()
            ' One-digit and money handling are off, so only run length counts: with keta 2, the
            ' two-digit 12 is wrapped in the bracket tag form.
            form.CheckBox_num1keta.Checked = False
            form.CheckBox_Money.Checked = False
            form.NumericUpDown_keta.Value = 2
            form.RadioButton_guruBCCKS.Checked = True
            form.TextBox2.Text = "x12y"
            form.Button_go_suji.PerformClick()
            Assert.Equal("x[tcy]12[/tcy]y", form.TextBox2.Text)
            form.RadioButton_GuruSpan.Checked = True
            form.TextBox2.Text = "x12y"
            form.Button_go_suji.PerformClick()
            Assert.Equal("x<span class=""tcy"">12</span>y", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Alpha_WidensLettersAndWrapsMarks()
        Using form = ShownForm()
            form.RadioButton_GuruSpan.Checked = True
            form.CheckBox_1Alpha.Checked = True
            form.CheckBox_1AlphaGuru.Checked = True
            form.NumericUpDown_Alpha.Value = 2
            form.NumericUpDown_ExGuru.Value = 2
            form.CheckBox_1Exp.Checked = True
            ' Runs one character apart, and at either end of the text, are each converted.
            form.TextBox2.Text = "aとOK、ABCとxYzと!?と!!!と?"
            form.Button_go_alpha.PerformClick()
            ' With limits of 2, lone a becomes ａ and is wrapped, OK is widened but not wrapped,
            ' and ABC and xYz are too long to touch; !? is wrapped, !!! is too long, and lone ?
            ' becomes ？ and is wrapped.
            Assert.Equal("<span class=""tcy"">ａ</span>とＯＫ、ABCとxYzと<span class=""tcy"">!?</span>と!!!と<span class=""tcy"">？</span>", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Num_WidensWrapsAndSeparatesDigits()
        Using form = ShownForm()
            form.RadioButton_GuruSpan.Checked = True
            form.CheckBox_num1keta.Checked = True
            form.CheckBox_num1guru.Checked = False
            form.NumericUpDown_keta.Value = 3
            form.CheckBox_Money.Checked = True
            ' Runs one character apart, and at either end of the text, are each converted;
            ' full-width amounts are left alone.
            form.TextBox2.Text = "1、2と12月25日と1234円と1234567円と１２３４５円と123"
            form.Button_go_suji.PerformClick()
            ' 1 and 2 are widened but not wrapped since num1guru is off; 12, 25 and 123 fit keta 3
            ' and are wrapped; amounts before 円 get a comma every three digits.
            Assert.Equal("１、２と<span class=""tcy"">12</span>月<span class=""tcy"">25</span>日と1,234円と1,234,567円と１２３４５円と<span class=""tcy"">123</span>", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LineHeads_AreIndentedOnce()
        Using form = ShownForm()
            form.CheckBox_sage.Checked = True
            form.CheckBox_marunuki.Checked = True
            form.TextBox_SP_Word.Text = "「※"
            form.TextBox2.Text = "地の文。" & vbCrLf & "「台詞。」" & vbCrLf & "※注"
            form.Button_Go_gyoto.PerformClick()
            ' The second press leaves the text unchanged, so the indent is never doubled.
            form.Button_Go_gyoto.PerformClick()
            ' The plain line gains one full-width space, lines opening with a character from
            ' TextBox_SP_Word stay unindented, and marunuki drops the 。 before 」.
            Assert.Equal("　地の文。" & vbCrLf & "「台詞」" & vbCrLf & "※注", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunAll_DoesTheThreeSteps()
        Using form = ShownForm()
            form.CheckBox_1Alpha.Checked = True
            form.CheckBox_1AlphaGuru.Checked = False
            form.CheckBox_num1keta.Checked = True
            form.CheckBox_num1guru.Checked = False
            form.CheckBox_sage.Checked = True
            form.TextBox_SP_Word.Text = "「"
            form.TextBox2.Text = "Aと1"
            form.Button1.PerformClick()
            ' One click runs all three steps: A and 1 are widened without wrapping and the line
            ' gains its leading space.
            Assert.Equal("　Ａと１", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Output_WritesTheTextAsUtf8()
        ' GetTempFileName creates an empty file, which textOutput replaces with TextBox2's text.
        Dim path As String = System.IO.Path.GetTempFileName()
        Using form = ShownForm()
            form.TextBox2.Text = "　吾輩は猫である。"
            form.TextBox3.Text = path
            form.textOutput()
        End Using
        Assert.Equal("　吾輩は猫である。", File.ReadAllText(path, System.Text.Encoding.UTF8))
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub Options_AreKeptForTheNextWindow()
        Using form = ShownForm()
            form.RadioButton_guruBCCKS.Checked = True
            form.CheckBox_1Alpha.Checked = True
            form.CheckBox_1AlphaGuru.Checked = True
            form.NumericUpDown_Alpha.Value = 5
            form.CheckBox_num1keta.Checked = True
            form.CheckBox_num1guru.Checked = True
            form.NumericUpDown_keta.Value = 3
            form.CheckBox_Money.Checked = True
            form.CheckBox_sage.Checked = False
            form.TextBox_SP_Word.Text = "【"
            form.CheckBox_marunuki.Checked = False
            form.NumericUpDown_ExGuru.Value = 2
            form.CheckBox_1Exp.Checked = True
            ' Closing stores the options, so the next form opens with the same choices.
            form.Close()
        End Using
        Using form = ShownForm()
            Assert.False(form.RadioButton_GuruSpan.Checked)
            Assert.True(form.CheckBox_1Alpha.Checked And form.CheckBox_1AlphaGuru.Checked)
            Assert.Equal(5D, form.NumericUpDown_Alpha.Value)
            Assert.True(form.CheckBox_num1keta.Checked And form.CheckBox_num1guru.Checked)
            Assert.Equal(3D, form.NumericUpDown_keta.Value)
            Assert.True(form.CheckBox_Money.Checked)
            Assert.False(form.CheckBox_sage.Checked Or form.CheckBox_marunuki.Checked)
            Assert.Equal("【", form.TextBox_SP_Word.Text)
            Assert.Equal(2D, form.NumericUpDown_ExGuru.Value)
            Assert.True(form.CheckBox_1Exp.Checked)
            form.TextBox2.Text = "x12y"
            form.Button_go_suji.PerformClick()
            ' No radio button is set in this form, yet the bracket style returns from the stored
            ' choice.
            Assert.Equal("x[tcy]12[/tcy]y", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GururinBoxes_FollowTheirParents()
        Using form = ShownForm()
            For Each pair In {({form.CheckBox_1Alpha, form.CheckBox_1AlphaGuru}), ({form.CheckBox_num1keta, form.CheckBox_num1guru})}
                pair(0).Checked = True
                Assert.True(pair(1).Enabled)
                pair(1).Checked = True
                ' Unchecking the parent both disables and clears its wrapping box.
                pair(0).Checked = False
                Assert.False(pair(1).Enabled Or pair(1).Checked)
            Next
        End Using
    End Sub

End Class
