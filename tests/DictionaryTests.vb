''' <summary>
''' Checks the dictionary windows. Clicking the group picture must show its label text, and the age
''' window must turn a year count or a period name into a list of animal groups. Unknown input must
''' show an error box whose caption is "Error!!!", capitalised unlike the calculators' message.
''' </summary>
Public Class DictionaryTests
    <Fact>
    Sub ClickingTheGroupPictureNamesTheGroups()
        Open("ToolStripkind")
        Dim f = MyProject.Forms.Formkind
        ' OnClick is protected on Control, so it is reached through reflection to raise Click the
        ' way a mouse click would.
        Dim click = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' The leading "|" means the message box had an empty caption.
        Assert.Equal("|글씨가 안보인다면: 왼쪽부터 순서대로 조각류, 석두룡류, 각룡류, 갑룡류, 검룡류, 용각류, 수각류, 새",
                     Message(Sub() click.Invoke(f.PictureBox1, {EventArgs.Empty})))
    End Sub

    <Fact>
    Sub YearsAgoGiveThePeriodsFauna()
        Open("ToolStripage")
        Dim f = MyProject.Forms.formage
        For Each c In {("220000000", "원시 용각류, 수각류"), ("150000000", "용각류,수각류,검룡류,스켈리도사우루스류,조각류"),
                       ("100000000", "용각류,수각류,갑룡류,석두룡류,조각류"), ("30000000", "새")}
            f.TxtBxy.Text = c.Item1
            f.Button1.PerformClick()
            Assert.Equal(c.Item2, f.RichTextBoxre1.Text)
        Next
        ' 300000000 falls outside every band the earlier cases hit, so it reaches the error
        ' branch.
        f.TxtBxy.Text = "300000000"
        Assert.Equal("error|Error!!!", Message(AddressOf f.Button1.PerformClick))
    End Sub

    <Fact>
    Sub PeriodNameGivesItsFauna()
        Open("ToolStripage")
        Dim f = MyProject.Forms.formage
        f.TxtBxage.Text = "백악기"
        f.Button2.PerformClick()
        Assert.Equal("용각류,수각류,갑룡류,석두룡류,조각류", f.RichTextBoxre2.Text)
        f.TxtBxage.Text = "제3기"
        Assert.Equal("error|Error!!!", Message(AddressOf f.Button2.PerformClick))
        ' The failed lookup leaves the Cretaceous list from the previous click in place.
        Assert.Equal("용각류,수각류,갑룡류,석두룡류,조각류", f.RichTextBoxre2.Text)
    End Sub
End Class
