' One class, so that no form of these tests is shown while the started program's window is looked for.
Public Class RandomCyoiceTests
    Implements IDisposable

    ' Mono destroys a disposed form's window only when its messages are handled.
    Public Sub Dispose() Implements IDisposable.Dispose
        Windows.Forms.Application.DoEvents()
    End Sub

    <Fact>
    Public Sub StartsAndEndsOnTheEndButton()
        Dim exe As String = GetType(RandomCyoice).Assembly.Location
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' Focus starts in 下限; three Tabs reach 終了.
            Using press As Process = Process.Start("xdotool", "search --sync --onlyvisible --name ^RandomCyoice$ windowfocus --sync %1 key Tab Tab Tab space")
                press.WaitForExit(30000)
            End Using
            Dim ended As Boolean = program.WaitForExit(30000)
            If Not ended Then program.Kill()
            Assert.True(ended)
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFillsTheDefaults()
        Using form As New RandomCyoice
            form.Show()
            Assert.Equal("1", form.txt_NumSt.Text)
            Assert.Equal("324", form.txt_NumEd.Text)
            Assert.Equal("", form.lbl_CyoiceNum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CyoiceStartDrawsAWholeNumberInRange()
        Using form As New RandomCyoice
            form.Show()
            form.cmd_Cyoice.PerformClick()
            Dim drawn As Integer = Integer.Parse(form.lbl_CyoiceNum.Text)
            Assert.InRange(drawn, 1, 324)
        End Using
    End Sub

    <Fact>
    Public Sub TheUpperBoundCanBeDrawn()
        Using form As New RandomCyoice
            form.Show()
            form.txt_NumSt.Text = "0"
            form.txt_NumEd.Text = "1"
            For attempt As Integer = 1 To 100
                form.cmd_Cyoice.PerformClick()
                If form.lbl_CyoiceNum.Text = "1" Then Exit For
                ' Each press seeds a new Random from the clock, as a user's presses would.
                Threading.Thread.Sleep(20)
            Next
            Assert.Equal("1", form.lbl_CyoiceNum.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("x", "324", "数値を入力して下さい")>
    <InlineData("1", "", "数値を入力して下さい")>
    <InlineData("-1", "324", "０以上を入力して下さい")>
    <InlineData("1", "-1", "０以上を入力して下さい")>
    <InlineData("5", "4", "下限 ＞ 上限 エラー")>
    Public Sub ABadBoundShowsItsMessageAndDrawsNothing(lower As String, upper As String, message As String)
        Using form As New RandomCyoice
            form.Show()
            form.txt_NumSt.Text = lower
            form.txt_NumEd.Text = upper
            form.cmd_Cyoice.PerformClick()
            Assert.Equal(message, form.lbl_CyoiceNum.Text)
        End Using
    End Sub
End Class
