''' <summary>
''' Form that draws one random whole number from an inclusive range entered in two text boxes and
''' shows either the number or a validation message in the same label.
''' </summary>
Public Class RandomCyoice

    Private Sub RandomCyoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_NumSt.Text = "1"
        txt_NumEd.Text = "324"
        lbl_CyoiceNum.Text = ""
    End Sub

    ''' <summary>
    ''' Checks run in order (parse start, parse end, non-negative start and end, start not above
    ''' end), and the first failure writes its message and exits without drawing.
    ''' </summary>
    Private Sub cmd_Cyoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Cyoice.Click
        Dim MySt As Integer
        Dim MyEd As Integer

        Dim Seed As New Random ' シード初期化用Random

        If Integer.TryParse(txt_NumSt.Text, MySt) Then
        Else
            lbl_CyoiceNum.Text = "数値を入力して下さい"
            Exit Sub
        End If

        If Integer.TryParse(txt_NumEd.Text, MyEd) Then
        Else
            lbl_CyoiceNum.Text = "数値を入力して下さい"
            Exit Sub
        End If

        If MySt < 0 Then
            lbl_CyoiceNum.Text = "０以上を入力して下さい"
            Exit Sub
        End If

        If MyEd < 0 Then
            lbl_CyoiceNum.Text = "０以上を入力して下さい"
            Exit Sub
        End If

        If MySt > MyEd Then
            lbl_CyoiceNum.Text = "下限 ＞ 上限 エラー"
            Exit Sub
        End If


        ' Random.Next excludes its upper bound, so adding one makes MyEd reachable; with the
        ' defaults 1 and 324 the result lies in 1 through 324, and equal bounds always return that
        ' value.
        lbl_CyoiceNum.Text = CStr(Seed.Next(MySt, MyEd + 1))

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub cmd_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_End.Click
        End
    End Sub
End Class
