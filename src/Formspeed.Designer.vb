<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formspeed
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formspeed))
        Me.btnrun = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxd = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxh = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxwalk = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxresultdh = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxresultspeed = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitmainButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripsize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripbiteforce = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripdoubleeye = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripkind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStriphelp = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnrun
        '
        Me.btnrun.Location = New System.Drawing.Point(194, 127)
        Me.btnrun.Name = "btnrun"
        Me.btnrun.Size = New System.Drawing.Size(75, 23)
        Me.btnrun.TabIndex = 0
        Me.btnrun.Text = "확인"
        Me.btnrun.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBoxd)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxh)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 84)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(186, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "(m)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(186, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "(m)"
        '
        'TextBoxd
        '
        Me.TextBoxd.Location = New System.Drawing.Point(80, 47)
        Me.TextBoxd.Name = "TextBoxd"
        Me.TextBoxd.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxd.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "보폭"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "엉덩이 높이"
        '
        'TextBoxh
        '
        Me.TextBoxh.Location = New System.Drawing.Point(80, 20)
        Me.TextBoxh.Name = "TextBoxh"
        Me.TextBoxh.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxh.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "http://blog.example/author"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBoxwalk)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBoxresultdh)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBoxresultspeed)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 156)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 100)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(46, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "걸음걸이"
        '
        'TextBoxwalk
        '
        Me.TextBoxwalk.Location = New System.Drawing.Point(112, 73)
        Me.TextBoxwalk.Name = "TextBoxwalk"
        Me.TextBoxwalk.ReadOnly = True
        Me.TextBoxwalk.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxwalk.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 12)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "상대적 보폭 길이"
        '
        'TextBoxresultdh
        '
        Me.TextBoxresultdh.Location = New System.Drawing.Point(112, 47)
        Me.TextBoxresultdh.Name = "TextBoxresultdh"
        Me.TextBoxresultdh.ReadOnly = True
        Me.TextBoxresultdh.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxresultdh.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(78, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "속도"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(218, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "(m/s)"
        '
        'TextBoxresultspeed
        '
        Me.TextBoxresultspeed.Location = New System.Drawing.Point(112, 20)
        Me.TextBoxresultspeed.Name = "TextBoxresultspeed"
        Me.TextBoxresultspeed.ReadOnly = True
        Me.TextBoxresultspeed.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxresultspeed.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitmainButton1, Me.ToolStripSplitButton1, Me.ToolStriphelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(284, 25)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSplitmainButton1
        '
        Me.ToolStripSplitmainButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitmainButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripsize, Me.ToolStripbiteforce, Me.ToolStripdoubleeye})
        Me.ToolStripSplitmainButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitmainButton1.Name = "ToolStripSplitmainButton1"
        Me.ToolStripSplitmainButton1.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripSplitmainButton1.Text = "계산기"
        '
        'ToolStripsize
        '
        Me.ToolStripsize.Name = "ToolStripsize"
        Me.ToolStripsize.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripsize.Text = "크기"
        '
        'ToolStripbiteforce
        '
        Me.ToolStripbiteforce.Name = "ToolStripbiteforce"
        Me.ToolStripbiteforce.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripbiteforce.Text = "치악력"
        '
        'ToolStripdoubleeye
        '
        Me.ToolStripdoubleeye.Name = "ToolStripdoubleeye"
        Me.ToolStripdoubleeye.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripdoubleeye.Text = "양안시야"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripkind, Me.ToolStripage})
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripSplitButton1.Text = "사전"
        '
        'ToolStripkind
        '
        Me.ToolStripkind.Name = "ToolStripkind"
        Me.ToolStripkind.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripkind.Text = "분류별"
        '
        'ToolStripage
        '
        Me.ToolStripage.Name = "ToolStripage"
        Me.ToolStripage.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripage.Text = "시대별"
        '
        'ToolStriphelp
        '
        Me.ToolStriphelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStriphelp.Image = CType(resources.GetObject("ToolStriphelp.Image"), System.Drawing.Image)
        Me.ToolStriphelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStriphelp.Name = "ToolStriphelp"
        Me.ToolStriphelp.Size = New System.Drawing.Size(47, 22)
        Me.ToolStriphelp.Text = "도움말"
        '
        'Formspeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 286)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnrun)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Formspeed"
        Me.Text = "속도계산"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnrun As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBoxd As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxh As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TextBoxresultspeed As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBoxwalk As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxresultdh As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripSplitmainButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripsize As ToolStripMenuItem
    Friend WithEvents ToolStripbiteforce As ToolStripMenuItem
    Friend WithEvents ToolStripdoubleeye As ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripkind As ToolStripMenuItem
    Friend WithEvents ToolStripage As ToolStripMenuItem
    Friend WithEvents ToolStriphelp As ToolStripButton
End Class
