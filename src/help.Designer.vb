<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class help
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.L1 = New System.Windows.Forms.ListBox()
        Me.T = New System.Windows.Forms.TextBox()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.L1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.T)
        Me.SplitContainer1.Size = New System.Drawing.Size(441, 300)
        Me.SplitContainer1.SplitterDistance = 125
        Me.SplitContainer1.TabIndex = 0
        '
        'L1
        '
        Me.L1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L1.FormattingEnabled = True
        Me.L1.ItemHeight = 12
        Me.L1.Items.AddRange(New Object() {"sportsmasterについて", "練習メニュー、技術弱点", "目標設定", "ファイルの編集", "日記", "カレンダー"})
        Me.L1.Location = New System.Drawing.Point(0, 0)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(125, 292)
        Me.L1.TabIndex = 0
        '
        'T
        '
        Me.T.BackColor = System.Drawing.SystemColors.Window
        Me.T.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.T.Location = New System.Drawing.Point(0, 0)
        Me.T.Multiline = True
        Me.T.Name = "T"
        Me.T.ReadOnly = True
        Me.T.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.T.Size = New System.Drawing.Size(312, 300)
        Me.T.TabIndex = 0
        '
        'help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 300)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "help"
        Me.Text = "ヘルプ"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents T As System.Windows.Forms.TextBox
    Friend WithEvents L1 As System.Windows.Forms.ListBox
End Class
