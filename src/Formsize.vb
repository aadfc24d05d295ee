''' <summary>
''' Turns the number typed into TxtBxc into an estimated body mass and writes it to TxtBxre, while
''' the menu items open the other calculator and dictionary windows or show a help message. Each
''' window is opened with Show on its default instance, so clicking a menu item again brings back
''' the same window instead of creating another.
''' </summary>
Public Class Formsize
    Private Sub btnrun_Click(sender As Object, e As EventArgs) Handles btnrun.Click
        ' The handler covers the conversion, the formula and the output, so any failure among them
        ' shows the same error box.
        On Error GoTo error_0
        Dim c As Double, mass As Double
        ' Empty or non-numeric text jumps to error_0, leaving the previous result shown.
        c = TxtBxc.Text
        ' Anderson, Hall-Martin and Russell (1985), two-legged: mass (g) = 0.16 × C ^ 2.73, C in mm.
        mass = 0.16 * c ^ 2.73 / 1000
        TxtBxre.Text = CStr(mass)
        ' Without this exit, a successful run would fall through into the error box.
        Exit Sub
error_0:
        MessageBox.Show("error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub ToolStripspeed_Click(sender As Object, e As EventArgs) Handles ToolStripspeed.Click
        Formspeed.Show()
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
