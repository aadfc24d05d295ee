''' <summary>
''' Opens five other forms from toolstrip items and shows a help message. It also maps a typed
''' period name or a typed number to a text list of groups. Button2 matches the name exactly,
''' Button1 compares the number with fixed thresholds, and both show an error box for input they
''' cannot map.
''' </summary>
Public Class formage

    Private Sub ToolStripspeed_Click(sender As Object, e As EventArgs) Handles ToolStripspeed.Click
        Formspeed.Show()
    End Sub

    Private Sub ToolStripsize_Click(sender As Object, e As EventArgs) Handles ToolStripsize.Click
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

    Private Sub ToolStriphelp_Click(sender As Object, e As EventArgs) Handles ToolStriphelp.Click
        MessageBox.Show("기존의 'dino!'와 'dino! 2'에 있던 계산 기능뿐만 아니라 제가 만들었던 공룡에 관련된 거의 모든 프로그램의 기능을 가지고 있는 프로그램입니다. 2017년 8월까지 영어, 일본어, 독일어 를 지원하겠고 타 언어는 나중에 제가 시간 될 때 잘 해 보겠습니다.", "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Matching is exact, so any other text, including empty text or extra spaces, shows the
        ' error box.
        Select Case TxtBxage.Text
            Case "트라이아스기"
                RichTextBoxre2.Text = "원시 용각류, 수각류"
            Case "쥐라기"
                RichTextBoxre2.Text = "용각류,수각류,검룡류,스켈리도사우루스류,조각류"
            Case "백악기"
                RichTextBoxre2.Text = "용각류,수각류,갑룡류,석두룡류,조각류"
            Case Else
                MessageBox.Show("Error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Select
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Any runtime error below jumps to error_1, including a failed conversion of the text box
        ' value to Long.
        On Error GoTo error_1
        Dim y As Long = TxtBxy.Text
        ' Values above 251000000 take the empty branch, skip Exit Sub and fall into error_1, so
        ' they also show the error box.
        If y > 251000000 Then
        Else
            If y >= 199600000 Then
                RichTextBoxre1.Text = "원시 용각류, 수각류"
            End If
            ' These checks are not exclusive; each later match overwrites the text, so below
            ' 65500000 the final text is "새".
            If y < 199600000 Then
                RichTextBoxre1.Text = "용각류,수각류,검룡류,스켈리도사우루스류,조각류"
            End If
            ' For example, 150000000 sets the second list at the check above and keeps it, since
            ' it is not below 145500000.
            If y < 145500000 Then
                RichTextBoxre1.Text = "용각류,수각류,갑룡류,석두룡류,조각류"
            End If
            If y < 65500000 Then
                RichTextBoxre1.Text = "새"
            End If


            ' Without this exit, accepted values would fall through into the error label.
            Exit Sub
        End If
error_1:
        MessageBox.Show("Error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
