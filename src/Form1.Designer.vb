<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkAplBat = New System.Windows.Forms.CheckBox()
        Me.chkAplUSB = New System.Windows.Forms.CheckBox()
        Me.chkHtcBat = New System.Windows.Forms.CheckBox()
        Me.chkHtcGlv = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdbDesire = New System.Windows.Forms.RadioButton()
        Me.rdbIpad2 = New System.Windows.Forms.RadioButton()
        Me.rdbIPhone4 = New System.Windows.Forms.RadioButton()
        Me.rdbFlyer = New System.Windows.Forms.RadioButton()
        Me.lblSum = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnOK.Location = New System.Drawing.Point(353, 205)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 29)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "置入購物車"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.chkAplBat)
        Me.GroupBox1.Controls.Add(Me.chkAplUSB)
        Me.GroupBox1.Controls.Add(Me.chkHtcBat)
        Me.GroupBox1.Controls.Add(Me.chkHtcGlv)
        Me.GroupBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(266, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 150)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "手機配件"
        '
        'chkAplBat
        '
        Me.chkAplBat.AutoSize = True
        Me.chkAplBat.Location = New System.Drawing.Point(16, 110)
        Me.chkAplBat.Name = "chkAplBat"
        Me.chkAplBat.Size = New System.Drawing.Size(160, 20)
        Me.chkAplBat.TabIndex = 3
        Me.chkAplBat.Text = "APPLE 座充1,090元"
        Me.chkAplBat.UseVisualStyleBackColor = True
        '
        'chkAplUSB
        '
        Me.chkAplUSB.AutoSize = True
        Me.chkAplUSB.Location = New System.Drawing.Point(16, 84)
        Me.chkAplUSB.Name = "chkAplUSB"
        Me.chkAplUSB.Size = New System.Drawing.Size(217, 20)
        Me.chkAplUSB.TabIndex = 2
        Me.chkAplUSB.Text = "APPLE USB3.0傳輸線 690元"
        Me.chkAplUSB.UseVisualStyleBackColor = True
        '
        'chkHtcBat
        '
        Me.chkHtcBat.AutoSize = True
        Me.chkHtcBat.Location = New System.Drawing.Point(16, 58)
        Me.chkHtcBat.Name = "chkHtcBat"
        Me.chkHtcBat.Size = New System.Drawing.Size(181, 20)
        Me.chkHtcBat.TabIndex = 1
        Me.chkHtcBat.Text = "HTC原廠電池  1,290元"
        Me.chkHtcBat.UseVisualStyleBackColor = True
        '
        'chkHtcGlv
        '
        Me.chkHtcGlv.AutoSize = True
        Me.chkHtcGlv.Location = New System.Drawing.Point(16, 32)
        Me.chkHtcGlv.Name = "chkHtcGlv"
        Me.chkHtcGlv.Size = New System.Drawing.Size(137, 20)
        Me.chkHtcGlv.TabIndex = 0
        Me.chkHtcGlv.Text = "HTC 皮套 690元"
        Me.chkHtcGlv.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.rdbDesire)
        Me.GroupBox2.Controls.Add(Me.rdbIpad2)
        Me.GroupBox2.Controls.Add(Me.rdbIPhone4)
        Me.GroupBox2.Controls.Add(Me.rdbFlyer)
        Me.GroupBox2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(241, 151)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "熱銷商品"
        '
        'rdbDesire
        '
        Me.rdbDesire.AutoSize = True
        Me.rdbDesire.Location = New System.Drawing.Point(30, 61)
        Me.rdbDesire.Name = "rdbDesire"
        Me.rdbDesire.Size = New System.Drawing.Size(174, 20)
        Me.rdbDesire.TabIndex = 3
        Me.rdbDesire.TabStop = True
        Me.rdbDesire.Text = "HTC Desire (15,000元)"
        Me.rdbDesire.UseVisualStyleBackColor = True
        '
        'rdbIpad2
        '
        Me.rdbIpad2.AutoSize = True
        Me.rdbIpad2.Location = New System.Drawing.Point(30, 113)
        Me.rdbIpad2.Name = "rdbIpad2"
        Me.rdbIpad2.Size = New System.Drawing.Size(139, 20)
        Me.rdbIpad2.TabIndex = 2
        Me.rdbIpad2.TabStop = True
        Me.rdbIpad2.Text = "iPad 2 (16,000元)"
        Me.rdbIpad2.UseVisualStyleBackColor = True
        '
        'rdbIPhone4
        '
        Me.rdbIPhone4.AutoSize = True
        Me.rdbIPhone4.Location = New System.Drawing.Point(30, 87)
        Me.rdbIPhone4.Name = "rdbIPhone4"
        Me.rdbIPhone4.Size = New System.Drawing.Size(182, 20)
        Me.rdbIPhone4.TabIndex = 1
        Me.rdbIPhone4.TabStop = True
        Me.rdbIPhone4.Text = "iPhone4 (16G 22,000元)"
        Me.rdbIPhone4.UseVisualStyleBackColor = True
        '
        'rdbFlyer
        '
        Me.rdbFlyer.AutoSize = True
        Me.rdbFlyer.Location = New System.Drawing.Point(30, 35)
        Me.rdbFlyer.Name = "rdbFlyer"
        Me.rdbFlyer.Size = New System.Drawing.Size(184, 20)
        Me.rdbFlyer.TabIndex = 0
        Me.rdbFlyer.TabStop = True
        Me.rdbFlyer.Text = "HTC Flyer (7"" 27,000元)"
        Me.rdbFlyer.UseVisualStyleBackColor = True
        '
        'lblSum
        '
        Me.lblSum.AutoSize = True
        Me.lblSum.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum.Location = New System.Drawing.Point(24, 205)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(84, 16)
        Me.lblSum.TabIndex = 4
        Me.lblSum.Text = "合計金額 : "
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 278)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblSum)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAplBat As System.Windows.Forms.CheckBox
    Friend WithEvents chkAplUSB As System.Windows.Forms.CheckBox
    Friend WithEvents chkHtcBat As System.Windows.Forms.CheckBox
    Friend WithEvents chkHtcGlv As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDesire As System.Windows.Forms.RadioButton
    Friend WithEvents rdbIpad2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbIPhone4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbFlyer As System.Windows.Forms.RadioButton
    Friend WithEvents lblSum As System.Windows.Forms.Label

End Class
