<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formbiteforce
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formbiteforce))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnrun1 = New System.Windows.Forms.Button()
        Me.TxtBxre = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtBxg = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtBxre2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Btnrun2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtBxm = New System.Windows.Forms.TextBox()
        Me.TxtBxl = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitmainButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripspeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripsize = New System.Windows.Forms.ToolStripMenuItem()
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 334)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "http://blog.example/author01"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnrun1)
        Me.GroupBox1.Controls.Add(Me.TxtBxre)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtBxg)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 106)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'btnrun1
        '
        Me.btnrun1.Location = New System.Drawing.Point(114, 36)
        Me.btnrun1.Name = "btnrun1"
        Me.btnrun1.Size = New System.Drawing.Size(75, 23)
        Me.btnrun1.TabIndex = 4
        Me.btnrun1.Text = "확인"
        Me.btnrun1.UseVisualStyleBackColor = True
        '
        'TxtBxre
        '
        Me.TxtBxre.Location = New System.Drawing.Point(6, 77)
        Me.TxtBxre.Name = "TxtBxre"
        Me.TxtBxre.ReadOnly = True
        Me.TxtBxre.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxre.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "치악력(N)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "뼈에 난 이빨 자국 깊이(mm)"
        '
        'TxtBxg
        '
        Me.TxtBxg.Location = New System.Drawing.Point(8, 38)
        Me.TxtBxg.Name = "TxtBxg"
        Me.TxtBxg.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxg.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtBxre2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Btnrun2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TxtBxm)
        Me.GroupBox2.Controls.Add(Me.TxtBxl)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 149)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 178)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'TxtBxre2
        '
        Me.TxtBxre2.Location = New System.Drawing.Point(6, 151)
        Me.TxtBxre2.Name = "TxtBxre2"
        Me.TxtBxre2.ReadOnly = True
        Me.TxtBxre2.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxre2.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "치악력(N)"
        '
        'Btnrun2
        '
        Me.Btnrun2.Location = New System.Drawing.Point(6, 104)
        Me.Btnrun2.Name = "Btnrun2"
        Me.Btnrun2.Size = New System.Drawing.Size(75, 23)
        Me.Btnrun2.TabIndex = 5
        Me.Btnrun2.Text = "확인"
        Me.Btnrun2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(231, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "악관절과 교근부착 지점의 거리/턱의 길이"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "교근의 수축력(N)"
        '
        'TxtBxm
        '
        Me.TxtBxm.Location = New System.Drawing.Point(6, 77)
        Me.TxtBxm.Name = "TxtBxm"
        Me.TxtBxm.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxm.TabIndex = 2
        '
        'TxtBxl
        '
        Me.TxtBxl.Location = New System.Drawing.Point(6, 38)
        Me.TxtBxl.Name = "TxtBxl"
        Me.TxtBxl.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxl.TabIndex = 1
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
        Me.ToolStripSplitmainButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripspeed, Me.ToolStripsize, Me.ToolStripdoubleeye})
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
        'ToolStripsize
        '
        Me.ToolStripsize.Name = "ToolStripsize"
        Me.ToolStripsize.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripsize.Text = "크기"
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
        'Formbiteforce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 355)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Formbiteforce"
        Me.Text = "치악력계산"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnrun1 As System.Windows.Forms.Button
    Friend WithEvents TxtBxre As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtBxg As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtBxre2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Btnrun2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtBxm As System.Windows.Forms.TextBox
    Friend WithEvents TxtBxl As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitmainButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripspeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripsize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripdoubleeye As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripkind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStriphelp As System.Windows.Forms.ToolStripButton
End Class
