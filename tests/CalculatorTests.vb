''' <summary>
''' Opens each calculator window from the start window's menu, types inputs, clicks its run button
''' and checks the result boxes. For bad input, each test checks both the error box, returned as
''' caption and text joined by "|", and that the earlier result is still shown. This works only
''' because the form is a default instance and keeps its text between steps of the same test.
''' </summary>
Public Class CalculatorTests
    <Fact>
    Sub SizeIsMassFromFemurCircumference()
        Open("ToolStripsize")
        Dim f = MyProject.Forms.Formsize
        f.TxtBxc.Text = "500"
        f.btnrun.PerformClick()
        ' The last argument compares to two decimal places.
        Assert.Equal(3735.15, CDbl(f.TxtBxre.Text), 2)
        f.TxtBxc.Text = ""
        ' An empty text cannot be converted to a number, so the click ends in the error box.
        Assert.Equal("error|error!!!", Message(AddressOf f.btnrun.PerformClick))
        Assert.Equal(3735.15, CDbl(f.TxtBxre.Text), 2)
    End Sub

    <Fact>
    Sub SpeedFollowsTheGaitBands()
        Open("ToolStripspeed")
        Dim f = MyProject.Forms.Formspeed
        ' Each tuple holds the TextBoxh and TextBoxd inputs, the expected gait label, speed and
        ' TextBoxresultdh value. That last value equals TextBoxd divided by TextBoxh, for example
        ' 5 / 2 = 2.5.
        For Each c In {("1", "1.5", "보행", 1.55, 1.5), ("2", "5", "속보", 5.99, 2.5), ("2", "6", "주행", 8.6, 3.0)}
            f.TextBoxh.Text = c.Item1
            f.TextBoxd.Text = c.Item2
            f.btnrun.PerformClick()
            Assert.Equal(c.Item3, f.TextBoxwalk.Text)
            Assert.Equal(c.Item4, CDbl(f.TextBoxresultspeed.Text), 2)
            Assert.Equal(c.Item5, CDbl(f.TextBoxresultdh.Text), 2)
        Next
        f.TextBoxh.Text = ""
        Assert.Equal("error|error!!!", Message(AddressOf f.btnrun.PerformClick))
        ' 8.6 is the speed left over from the last loop case.
        Assert.Equal(8.6, CDbl(f.TextBoxresultspeed.Text), 2)
    End Sub

    <Fact>
    Sub BiteForceFromToothMarkAndFromJawLeverage()
        Open("ToolStripbiteforce")
        Dim f = MyProject.Forms.Formbiteforce
        f.TxtBxg.Text = "2"
        f.btnrun1.PerformClick()
        Assert.Equal(2330.434, CDbl(f.TxtBxre.Text), 3)
        f.TxtBxl.Text = "0.5"
        f.TxtBxm.Text = "1000"
        f.Btnrun2.PerformClick()
        ' The expected 500 equals 0.5 × 1000.
        Assert.Equal(500.0, CDbl(f.TxtBxre2.Text))
        f.TxtBxm.Text = "many"
        Assert.Equal("error|error!!!", Message(AddressOf f.Btnrun2.PerformClick))
        ' "many" fails conversion, so the 500 from the previous click must survive.
        Assert.Equal(500.0, CDbl(f.TxtBxre2.Text))
    End Sub

    <Fact>
    Sub BinocularVisionIsEyeOverlapTimes90()
        Open("ToolStripdoubleeye")
        Dim f = MyProject.Forms.Formdoubleeye
        f.TxtBxa.Text = "5"
        f.TxtBxb.Text = "2"
        f.TxtBxc.Text = "3"
        f.Btnrun.PerformClick()
        Assert.Equal(90.0, CDbl(f.TxtBxre.Text))
    End Sub
End Class
