''' <summary>
''' Estimates a speed from a hip height and a stride length typed into two text boxes, and labels
''' the gait by the ratio of stride to height. The other handlers only open other forms or show a
''' help message.
''' </summary>
Public Class Formspeed
    Dim h, d, dh, u As Double '엉덩이 높이, 보폭, 상대 보폭길이, 속도
    Private Sub btnrun_click(sender As Object, e As EventArgs) Handles btnrun.Click
        On Error GoTo ErrHandler
        ' Text converts implicitly to Double, so non-numeric input raises an error that jumps to
        ' ErrHandler.
        h = TextBoxh.Text
        d = TextBoxd.Text
        dh = d / h
        ' For example, h = 1 and d = 1.5 give dh = 1.5, so u = 0.79 × 1.5^1.67 ≈ 1.55.
        If dh < 2 Then
            u = 0.79 * d ^ (1.67) * h ^ (-1.17)
            TextBoxwalk.Text = "보행"
        End If
        If dh > 2.9 Then
            u = (((d / (1.8 * h)) ^ 2.56) * 10 * h) ^ 0.5
            TextBoxwalk.Text = "주행"
        End If
        ' Ratios from 2 to 2.9 inclusive fall between the other two branches, so exactly one
        ' branch runs for any finite ratio.
        If dh <= 2.9 Then
            If dh >= 2 Then
                ' The speed here is the mean of the walking and running formulas.
                u = (0.79 * d ^ (1.67) * h ^ (-1.17) + ((d / (1.8 * h)) ^ 2.56 * 10 * h) ^ 0.5) / 2
                TextBoxwalk.Text = "속보"
            End If
        End If
        TextBoxresultspeed.Text = u
        TextBoxresultdh.Text = dh
        Exit Sub
ErrHandler:
        MessageBox.Show("error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub ToolStripsize_Click(sender As Object, e As EventArgs) Handles ToolStripsize.Click
        ' These menu handlers open the default instance of each form.
        Formsize.Show()
    End Sub
    Private Sub ToolStripbiteforce_Click(sender As Object, e As EventArgs) Handles ToolStripbiteforce.Click
        Formbiteforce.Show()
    End Sub
    Private Sub ToolStripdoubleeye_Click(sender As Object, e As EventArgs) Handles ToolStripdoubleeye.Click
        Formdoubleeye.Show()
    End Sub
    Private Sub ToolStripkind_Click(sender As Object, e As EventArgs) Handles ToolStripkind.Click
        Formkind.Show()
    End Sub
    Private Sub ToolStripage_Click(sender As Object, e As EventArgs) Handles ToolStripage.Click
        formage.Show()
    End Sub

    Private Sub ToolStriphelp_Click(sender As Object, e As EventArgs) Handles ToolStriphelp.Click
        MessageBox.Show("기존의 'dino!'와 'dino! 2'에 있던 계산 기능뿐만 아니라 제가 만들었던 공룡에 관련된 거의 모든 프로그램의 기능을 가지고 있는 프로그램입니다. 2017년 8월까지 영어, 일본어, 독일어 를 지원하겠고 타 언어는 나중에 제가 시간 될 때 잘 해 보겠습니다.", "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
