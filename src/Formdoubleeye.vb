''' <summary>
''' Reads three numbers from text boxes, computes (a - c) / b * 90, and writes the result back,
''' showing an error box when an input can't be read as a number; the menu items open other forms or
''' an information message.
''' </summary>
Public Class Formdoubleeye
    Private Sub Btnrun_Click(sender As Object, e As EventArgs) Handles Btnrun.Click
        ' An empty or non-numeric box fails the conversion to Double and jumps to error_0, which
        ' shows the error box.
        On Error GoTo error_0
        Dim a, b, c, re As Double
        a = TxtBxa.Text
        b = TxtBxb.Text
        c = TxtBxc.Text
        ' Division happens before the multiply: a = 10, c = 4, b = 3 gives 6 / 3 * 90 = 180. A
        ' zero b yields Infinity or NaN rather than jumping to the error box.
        re = (a - c) / b * 90.0
        TxtBxre.Text = re
        ' Without this exit, a successful run would fall through into the error label and show the
        ' error box.
        Exit Sub
error_0:
        MessageBox.Show("error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    Private Sub ToolStripspeed_Click(sender As Object, e As EventArgs) Handles ToolStripspeed.Click
        ' Non-modal, so this form stays usable while the other is open.
        Formspeed.Show()
    End Sub

    Private Sub ToolStripsize_Click(sender As Object, e As EventArgs) Handles ToolStripsize.Click
        Formsize.Show()
    End Sub

    Private Sub ToolStripbiteforce_Click(sender As Object, e As EventArgs) Handles ToolStripbiteforce.Click
        Formbiteforce.Show()
    End Sub

    Private Sub ToolStripkind_Click(sender As Object, e As EventArgs) Handles ToolStripkind.Click
        Formkind.Show()
    End Sub

    Private Sub ToolStripage_Click(sender As Object, e As EventArgs) Handles ToolStripage.Click
        formage.Show()
    End Sub

    Private Sub ToolStriphelp_Click(sender As Object, e As EventArgs) Handles ToolStriphelp.Click
        MessageBox.Show("기존의 'dino!'와 'dino! 2'에 있던 계산 기능뿐만 아니라 제가 만들었던 공룡에 관련된 거의 모든 프로그램의 기능을 가지고 있는 프로그램입니다. 2017년 8월까지 영어, 일본어, 독일어 를 지원하겠고 타 언어는 나중에 제가 시간 될 때 잘 해 보겠습니다.",
                        "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
