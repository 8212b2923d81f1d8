<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calender
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.C = New System.Windows.Forms.MonthCalendar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.R1 = New System.Windows.Forms.RadioButton()
        Me.R2 = New System.Windows.Forms.RadioButton()
        Me.L1 = New System.Windows.Forms.ListBox()
        Me.L2 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bs1 = New System.Windows.Forms.Button()
        Me.Bs2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'C
        '
        Me.C.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.C.Location = New System.Drawing.Point(31, 15)
        Me.C.MaxSelectionCount = 1
        Me.C.Name = "C"
        Me.C.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "試合予定"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "その他の予定"
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(0, 292)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(425, 32)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'T1
        '
        Me.T1.Location = New System.Drawing.Point(11, 10)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(150, 19)
        Me.T1.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(124, 35)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'R1
        '
        Me.R1.AutoSize = True
        Me.R1.Checked = True
        Me.R1.Location = New System.Drawing.Point(11, 38)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(47, 16)
        Me.R1.TabIndex = 10
        Me.R1.TabStop = True
        Me.R1.Text = "試合"
        Me.R1.UseVisualStyleBackColor = True
        '
        'R2
        '
        Me.R2.AutoSize = True
        Me.R2.Location = New System.Drawing.Point(64, 38)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(54, 16)
        Me.R2.TabIndex = 11
        Me.R2.Text = "その他"
        Me.R2.UseVisualStyleBackColor = True
        '
        'L1
        '
        Me.L1.FormattingEnabled = True
        Me.L1.ItemHeight = 12
        Me.L1.Location = New System.Drawing.Point(16, 31)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(164, 76)
        Me.L1.Sorted = True
        Me.L1.TabIndex = 12
        '
        'L2
        '
        Me.L2.FormattingEnabled = True
        Me.L2.ItemHeight = 12
        Me.L2.Location = New System.Drawing.Point(16, 161)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(164, 88)
        Me.L2.Sorted = True
        Me.L2.TabIndex = 13
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.R2)
        Me.Panel1.Controls.Add(Me.R1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.T1)
        Me.Panel1.Location = New System.Drawing.Point(17, 183)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(171, 66)
        Me.Panel1.TabIndex = 14
        '
        'Bs1
        '
        Me.Bs1.Location = New System.Drawing.Point(105, 113)
        Me.Bs1.Name = "Bs1"
        Me.Bs1.Size = New System.Drawing.Size(75, 23)
        Me.Bs1.TabIndex = 15
        Me.Bs1.Text = "削除"
        Me.Bs1.UseVisualStyleBackColor = True
        '
        'Bs2
        '
        Me.Bs2.Location = New System.Drawing.Point(107, 248)
        Me.Bs2.Name = "Bs2"
        Me.Bs2.Size = New System.Drawing.Size(73, 23)
        Me.Bs2.TabIndex = 16
        Me.Bs2.Text = "削除"
        Me.Bs2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.C)
        Me.Panel2.Location = New System.Drawing.Point(7, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(201, 278)
        Me.Panel2.TabIndex = 17
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Bs2)
        Me.Panel3.Controls.Add(Me.Bs1)
        Me.Panel3.Controls.Add(Me.L2)
        Me.Panel3.Controls.Add(Me.L1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(214, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(199, 278)
        Me.Panel3.TabIndex = 18
        '
        'calender
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 324)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "calender"
        Me.Text = "calender"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents C As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents T1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents R1 As System.Windows.Forms.RadioButton
    Friend WithEvents R2 As System.Windows.Forms.RadioButton
    Friend WithEvents L1 As System.Windows.Forms.ListBox
    Friend WithEvents L2 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bs1 As System.Windows.Forms.Button
    Friend WithEvents Bs2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
