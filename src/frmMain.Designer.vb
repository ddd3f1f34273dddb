<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdStart = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdQuit = New System.Windows.Forms.Button
        Me.cmdRedo = New System.Windows.Forms.Button
        Me.rbnOptionA = New System.Windows.Forms.RadioButton
        Me.rbnOptionB = New System.Windows.Forms.RadioButton
        Me.rbnOptionC = New System.Windows.Forms.RadioButton
        Me.rbnOptionD = New System.Windows.Forms.RadioButton
        Me.txtItems = New System.Windows.Forms.TextBox
        Me.cmdNext = New System.Windows.Forms.Button
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.lbl_NumInTest = New System.Windows.Forms.Label
        Me.lblScore = New System.Windows.Forms.Label
        Me.txtOptionA = New System.Windows.Forms.TextBox
        Me.txtOptionB = New System.Windows.Forms.TextBox
        Me.txtOptionC = New System.Windows.Forms.TextBox
        Me.txtOptionD = New System.Windows.Forms.TextBox
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdStart
        '
        Me.cmdStart.Location = New System.Drawing.Point(261, 257)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(75, 23)
        Me.cmdStart.TabIndex = 0
        Me.cmdStart.Text = "开始测试"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(125, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "欢迎使用2009年7月新版交规测试模拟"
        '
        'cmdQuit
        '
        Me.cmdQuit.Location = New System.Drawing.Point(542, 364)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(75, 23)
        Me.cmdQuit.TabIndex = 2
        Me.cmdQuit.Text = "退出"
        Me.cmdQuit.UseVisualStyleBackColor = True
        '
        'cmdRedo
        '
        Me.cmdRedo.Location = New System.Drawing.Point(443, 364)
        Me.cmdRedo.Name = "cmdRedo"
        Me.cmdRedo.Size = New System.Drawing.Size(75, 23)
        Me.cmdRedo.TabIndex = 3
        Me.cmdRedo.Text = "重新开始"
        Me.cmdRedo.UseVisualStyleBackColor = True
        '
        'rbnOptionA
        '
        Me.rbnOptionA.AutoSize = True
        Me.rbnOptionA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rbnOptionA.Location = New System.Drawing.Point(78, 112)
        Me.rbnOptionA.Name = "rbnOptionA"
        Me.rbnOptionA.Size = New System.Drawing.Size(14, 13)
        Me.rbnOptionA.TabIndex = 5
        Me.rbnOptionA.TabStop = True
        Me.rbnOptionA.UseVisualStyleBackColor = True
        '
        'rbnOptionB
        '
        Me.rbnOptionB.AutoSize = True
        Me.rbnOptionB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rbnOptionB.Location = New System.Drawing.Point(78, 183)
        Me.rbnOptionB.Name = "rbnOptionB"
        Me.rbnOptionB.Size = New System.Drawing.Size(14, 13)
        Me.rbnOptionB.TabIndex = 5
        Me.rbnOptionB.TabStop = True
        Me.rbnOptionB.UseVisualStyleBackColor = True
        '
        'rbnOptionC
        '
        Me.rbnOptionC.AutoSize = True
        Me.rbnOptionC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rbnOptionC.Location = New System.Drawing.Point(78, 254)
        Me.rbnOptionC.Name = "rbnOptionC"
        Me.rbnOptionC.Size = New System.Drawing.Size(14, 13)
        Me.rbnOptionC.TabIndex = 5
        Me.rbnOptionC.TabStop = True
        Me.rbnOptionC.UseVisualStyleBackColor = True
        '
        'rbnOptionD
        '
        Me.rbnOptionD.AutoSize = True
        Me.rbnOptionD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rbnOptionD.Location = New System.Drawing.Point(78, 324)
        Me.rbnOptionD.Name = "rbnOptionD"
        Me.rbnOptionD.Size = New System.Drawing.Size(14, 13)
        Me.rbnOptionD.TabIndex = 5
        Me.rbnOptionD.TabStop = True
        Me.rbnOptionD.UseVisualStyleBackColor = True
        '
        'txtItems
        '
        Me.txtItems.BackColor = System.Drawing.SystemColors.Control
        Me.txtItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtItems.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtItems.Location = New System.Drawing.Point(78, 24)
        Me.txtItems.Multiline = True
        Me.txtItems.Name = "txtItems"
        Me.txtItems.ReadOnly = True
        Me.txtItems.Size = New System.Drawing.Size(491, 73)
        Me.txtItems.TabIndex = 6
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(343, 364)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(75, 23)
        Me.cmdNext.TabIndex = 7
        Me.cmdNext.Text = "下一题"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'picImage
        '
        Me.picImage.Location = New System.Drawing.Point(355, 116)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(262, 234)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picImage.TabIndex = 8
        Me.picImage.TabStop = False
        '
        'lbl_NumInTest
        '
        Me.lbl_NumInTest.AutoSize = True
        Me.lbl_NumInTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbl_NumInTest.Location = New System.Drawing.Point(12, 24)
        Me.lbl_NumInTest.Name = "lbl_NumInTest"
        Me.lbl_NumInTest.Size = New System.Drawing.Size(0, 17)
        Me.lbl_NumInTest.TabIndex = 9
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblScore.ForeColor = System.Drawing.Color.Red
        Me.lblScore.Location = New System.Drawing.Point(575, 24)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(0, 15)
        Me.lblScore.TabIndex = 10
        '
        'txtOptionA
        '
        Me.txtOptionA.BackColor = System.Drawing.SystemColors.Control
        Me.txtOptionA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOptionA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtOptionA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptionA.Location = New System.Drawing.Point(108, 112)
        Me.txtOptionA.Multiline = True
        Me.txtOptionA.Name = "txtOptionA"
        Me.txtOptionA.ReadOnly = True
        Me.txtOptionA.Size = New System.Drawing.Size(214, 62)
        Me.txtOptionA.TabIndex = 11
        '
        'txtOptionB
        '
        Me.txtOptionB.BackColor = System.Drawing.SystemColors.Control
        Me.txtOptionB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOptionB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtOptionB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptionB.Location = New System.Drawing.Point(108, 183)
        Me.txtOptionB.Multiline = True
        Me.txtOptionB.Name = "txtOptionB"
        Me.txtOptionB.ReadOnly = True
        Me.txtOptionB.Size = New System.Drawing.Size(214, 62)
        Me.txtOptionB.TabIndex = 11
        '
        'txtOptionC
        '
        Me.txtOptionC.BackColor = System.Drawing.SystemColors.Control
        Me.txtOptionC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOptionC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtOptionC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptionC.Location = New System.Drawing.Point(108, 254)
        Me.txtOptionC.Multiline = True
        Me.txtOptionC.Name = "txtOptionC"
        Me.txtOptionC.ReadOnly = True
        Me.txtOptionC.Size = New System.Drawing.Size(214, 62)
        Me.txtOptionC.TabIndex = 11
        '
        'txtOptionD
        '
        Me.txtOptionD.BackColor = System.Drawing.SystemColors.Control
        Me.txtOptionD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOptionD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtOptionD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOptionD.Location = New System.Drawing.Point(108, 324)
        Me.txtOptionD.Multiline = True
        Me.txtOptionD.Name = "txtOptionD"
        Me.txtOptionD.ReadOnly = True
        Me.txtOptionD.Size = New System.Drawing.Size(214, 62)
        Me.txtOptionD.TabIndex = 11
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 399)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.txtOptionD)
        Me.Controls.Add(Me.txtOptionC)
        Me.Controls.Add(Me.txtOptionB)
        Me.Controls.Add(Me.txtOptionA)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.lbl_NumInTest)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.txtItems)
        Me.Controls.Add(Me.rbnOptionD)
        Me.Controls.Add(Me.rbnOptionC)
        Me.Controls.Add(Me.rbnOptionB)
        Me.Controls.Add(Me.rbnOptionA)
        Me.Controls.Add(Me.cmdRedo)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.picImage)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "2009年7月新版交规考试模拟 by Ixdelin"
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdQuit As System.Windows.Forms.Button
    Friend WithEvents cmdRedo As System.Windows.Forms.Button
    Friend WithEvents rbnOptionA As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOptionB As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOptionC As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOptionD As System.Windows.Forms.RadioButton
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_NumInTest As System.Windows.Forms.Label
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents txtOptionA As System.Windows.Forms.TextBox
    Friend WithEvents txtOptionB As System.Windows.Forms.TextBox
    Friend WithEvents txtOptionC As System.Windows.Forms.TextBox
    Friend WithEvents txtOptionD As System.Windows.Forms.TextBox
    Friend WithEvents txtItems As System.Windows.Forms.TextBox

End Class
