<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formsize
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formsize))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnrun = New System.Windows.Forms.Button()
        Me.TxtBxre = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtBxc = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitmainButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripspeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripbiteforce = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripdoubleeye = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripkind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStriphelp = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "http://blog.example/author"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnrun)
        Me.GroupBox1.Controls.Add(Me.TxtBxre)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtBxc)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 106)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'btnrun
        '
        Me.btnrun.Location = New System.Drawing.Point(114, 36)
        Me.btnrun.Name = "btnrun"
        Me.btnrun.Size = New System.Drawing.Size(75, 23)
        Me.btnrun.TabIndex = 4
        Me.btnrun.Text = "확인"
        Me.btnrun.UseVisualStyleBackColor = True
        '
        'TxtBxre
        '
        Me.TxtBxre.Location = New System.Drawing.Point(6, 77)
        Me.TxtBxre.Name = "TxtBxre"
        Me.TxtBxre.ReadOnly = True
        Me.TxtBxre.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxre.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "몸무게(kg)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "넓다리뼈 둘레(mm)"
        '
        'TxtBxc
        '
        Me.TxtBxc.Location = New System.Drawing.Point(8, 38)
        Me.TxtBxc.Name = "TxtBxc"
        Me.TxtBxc.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxc.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitmainButton1, Me.ToolStripSplitButton1, Me.ToolStriphelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(284, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSplitmainButton1
        '
        Me.ToolStripSplitmainButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitmainButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripspeed, Me.ToolStripbiteforce, Me.ToolStripdoubleeye})
        Me.ToolStripSplitmainButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitmainButton1.Name = "ToolStripSplitmainButton1"
        Me.ToolStripSplitmainButton1.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripSplitmainButton1.Text = "계산기"
        '
        'ToolStripspeed
        '
        Me.ToolStripspeed.Name = "ToolStripspeed"
        Me.ToolStripspeed.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripspeed.Text = "속도"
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
        'Formsize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 171)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Formsize"
        Me.Text = "크기계산"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnrun As System.Windows.Forms.Button
    Friend WithEvents TxtBxre As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtBxc As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitmainButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripspeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripbiteforce As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripdoubleeye As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripkind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStriphelp As System.Windows.Forms.ToolStripButton
End Class
