<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formkind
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formkind))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitmainButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripspeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripsize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripbiteforce = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripdoubleeye = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStriphelp = New System.Windows.Forms.ToolStripButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "http://blog.example/author0000"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 225)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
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
        Me.ToolStripSplitmainButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripspeed, Me.ToolStripsize, Me.ToolStripbiteforce, Me.ToolStripdoubleeye})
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
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripage})
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripSplitButton1.Text = "사전"
        '
        'ToolStripage
        '
        Me.ToolStripage.Name = "ToolStripage"
        Me.ToolStripage.Size = New System.Drawing.Size(110, 22)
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
        'Formkind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 286)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Formkind"
        Me.Text = "분류"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripSplitmainButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripspeed As ToolStripMenuItem
    Friend WithEvents ToolStripsize As ToolStripMenuItem
    Friend WithEvents ToolStripbiteforce As ToolStripMenuItem
    Friend WithEvents ToolStripdoubleeye As ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripage As ToolStripMenuItem
    Friend WithEvents ToolStriphelp As ToolStripButton
End Class
