Imports Xunit

Public Class Form1Tests

    ' Form1 created and shown, as My.Application does it at the start.
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Start_ShowsVersionAndSampleText()
        Using form = ShownForm()
            Assert.EndsWith("(c)Example Studio 2015 - Version 1.0.0.0", form.Label8.Text)
            Assert.StartsWith("「明日は12月25日だね!?」", form.TextBox2.Text)
            Assert.Equal(Global.WindowsApplication1.My.Settings.CheckSage, form.CheckBox_sage.Checked)
        End Using
    End Sub

End Class
