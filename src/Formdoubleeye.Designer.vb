<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formdoubleeye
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formdoubleeye))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtBxre = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtBxc = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtBxb = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtBxa = New System.Windows.Forms.TextBox()
        Me.Btnrun = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitmainButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripspeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripsize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripbiteforce = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripkind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStriphelp = New System.Windows.Forms.ToolStripButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 222)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "http://blog.example/author"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(236, 234)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Btnrun)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(248, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 237)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TxtBxre)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 164)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(216, 55)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "양안시야 각도(도)"
        '
        'TxtBxre
        '
        Me.TxtBxre.Location = New System.Drawing.Point(110, 14)
        Me.TxtBxre.Name = "TxtBxre"
        Me.TxtBxre.ReadOnly = True
        Me.TxtBxre.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxre.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TxtBxc)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TxtBxb)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtBxa)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 109)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(92, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "c"
        '
        'TxtBxc
        '
        Me.TxtBxc.Location = New System.Drawing.Point(110, 74)
        Me.TxtBxc.Name = "TxtBxc"
        Me.TxtBxc.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxc.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(92, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "b"
        '
        'TxtBxb
        '
        Me.TxtBxb.Location = New System.Drawing.Point(110, 47)
        Me.TxtBxb.Name = "TxtBxb"
        Me.TxtBxb.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxb.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(92, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "a"
        '
        'TxtBxa
        '
        Me.TxtBxa.Location = New System.Drawing.Point(110, 20)
        Me.TxtBxa.Name = "TxtBxa"
        Me.TxtBxa.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxa.TabIndex = 0
        '
        'Btnrun
        '
        Me.Btnrun.Location = New System.Drawing.Point(147, 135)
        Me.Btnrun.Name = "Btnrun"
        Me.Btnrun.Size = New System.Drawing.Size(75, 23)
        Me.Btnrun.TabIndex = 0
        Me.Btnrun.Text = "확인"
        Me.Btnrun.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitmainButton1, Me.ToolStripSplitButton1, Me.ToolStriphelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(494, 25)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSplitmainButton1
        '
        Me.ToolStripSplitmainButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitmainButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripspeed, Me.ToolStripsize, Me.ToolStripbiteforce})
        Me.ToolStripSplitmainButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitmainButton1.Name = "ToolStripSplitmainButton1"
        Me.ToolStripSplitmainButton1.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripSplitmainButton1.Text = "계산기"
        '
        'ToolStripspeed
        '
        Me.ToolStripspeed.Name = "ToolStripspeed"
        Me.ToolStripspeed.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripspeed.Text = "속도"
        '
        'ToolStripsize
        '
        Me.ToolStripsize.Name = "ToolStripsize"
        Me.ToolStripsize.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripsize.Text = "크기"
        '
        'ToolStripbiteforce
        '
        Me.ToolStripbiteforce.Name = "ToolStripbiteforce"
        Me.ToolStripbiteforce.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripbiteforce.Text = "치악력"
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
        'Formdoubleeye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 286)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Formdoubleeye"
        Me.Text = "양안시야계산"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Btnrun As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtBxre As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtBxc As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtBxb As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtBxa As TextBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripSplitmainButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripspeed As ToolStripMenuItem
    Friend WithEvents ToolStripsize As ToolStripMenuItem
    Friend WithEvents ToolStripbiteforce As ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripkind As ToolStripMenuItem
    Friend WithEvents ToolStripage As ToolStripMenuItem
    Friend WithEvents ToolStriphelp As ToolStripButton
End Class
