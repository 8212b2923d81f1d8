<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fileedit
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
        Me.L1 = New System.Windows.Forms.ListBox()
        Me.T = New System.Windows.Forms.TextBox()
        Me.Bhozon = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'L1
        '
        Me.L1.FormattingEnabled = True
        Me.L1.ItemHeight = 12
        Me.L1.Items.AddRange(New Object() {"data.txt", "mokuhyou.txt", "jyakuten.txt", "kaizen.txt", "ren-syu.txt", "ren-syo.txt"})
        Me.L1.Location = New System.Drawing.Point(12, 12)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(120, 280)
        Me.L1.TabIndex = 0
        '
        'T
        '
        Me.T.Location = New System.Drawing.Point(138, 12)
        Me.T.Multiline = True
        Me.T.Name = "T"
        Me.T.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.T.Size = New System.Drawing.Size(360, 280)
        Me.T.TabIndex = 1
        '
        'Bhozon
        '
        Me.Bhozon.Location = New System.Drawing.Point(342, 300)
        Me.Bhozon.Name = "Bhozon"
        Me.Bhozon.Size = New System.Drawing.Size(75, 23)
        Me.Bhozon.TabIndex = 2
        Me.Bhozon.Text = "保存"
        Me.Bhozon.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(423, 300)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'fileedit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 335)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Bhozon)
        Me.Controls.Add(Me.T)
        Me.Controls.Add(Me.L1)
        Me.Name = "fileedit"
        Me.Text = "ファイルの編集"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L1 As System.Windows.Forms.ListBox
    Friend WithEvents T As System.Windows.Forms.TextBox
    Friend WithEvents Bhozon As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
