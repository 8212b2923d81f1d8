<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form2
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.components = New System.ComponentModel.Container()
        Me.Lre = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lsp = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Num1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ltime = New System.Windows.Forms.Label()
        Me.Ctu = New System.Windows.Forms.CheckBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.P = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.Num1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.P, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lre
        '
        Me.Lre.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lre.AutoSize = True
        Me.Lre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lre.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lre.Location = New System.Drawing.Point(121, 18)
        Me.Lre.Name = "Lre"
        Me.Lre.Size = New System.Drawing.Size(104, 23)
        Me.Lre.TabIndex = 0
        Me.Lre.Text = "レシーブ"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(298, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "→"
        '
        'Lto
        '
        Me.Lto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lto.AutoSize = True
        Me.Lto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lto.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lto.Location = New System.Drawing.Point(384, 18)
        Me.Lto.Name = "Lto"
        Me.Lto.Size = New System.Drawing.Size(58, 23)
        Me.Lto.TabIndex = 2
        Me.Lto.Text = "トス"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(538, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "→"
        '
        'Lsp
        '
        Me.Lsp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lsp.AutoSize = True
        Me.Lsp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lsp.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lsp.Location = New System.Drawing.Point(634, 18)
        Me.Lsp.Name = "Lsp"
        Me.Lsp.Size = New System.Drawing.Size(104, 23)
        Me.Lsp.TabIndex = 4
        Me.Lsp.Text = "スパイク"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(171, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "開始"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Lsp)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Lto)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Lre)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(829, 57)
        Me.Panel1.TabIndex = 6
        '
        'Num1
        '
        Me.Num1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Num1.Location = New System.Drawing.Point(20, 15)
        Me.Num1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Num1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(75, 19)
        Me.Num1.TabIndex = 8
        Me.Num1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoSize = True
        Me.Panel2.Controls.Add(Me.ltime)
        Me.Panel2.Controls.Add(Me.Ctu)
        Me.Panel2.Controls.Add(Me.Num1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(482, 468)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(335, 55)
        Me.Panel2.TabIndex = 9
        '
        'ltime
        '
        Me.ltime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ltime.AutoSize = True
        Me.ltime.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltime.Location = New System.Drawing.Point(272, 2)
        Me.ltime.Name = "ltime"
        Me.ltime.Size = New System.Drawing.Size(48, 55)
        Me.ltime.TabIndex = 10
        Me.ltime.Text = "0"
        '
        'Ctu
        '
        Me.Ctu.AutoSize = True
        Me.Ctu.Location = New System.Drawing.Point(104, 18)
        Me.Ctu.Name = "Ctu"
        Me.Ctu.Size = New System.Drawing.Size(61, 16)
        Me.Ctu.TabIndex = 10
        Me.Ctu.Text = "ツーあり"
        Me.Ctu.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'P
        '
        Me.P.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P.Image = My.Resources.Resources.volletballsyou
        Me.P.Location = New System.Drawing.Point(354, 170)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(120, 120)
        Me.P.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P.TabIndex = 7
        Me.P.TabStop = False
        '
        'form2
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 535)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "form2"
        Me.Text = "receive"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Num1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lre As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lto As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lsp As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents P As System.Windows.Forms.PictureBox
    Friend WithEvents Num1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Ctu As System.Windows.Forms.CheckBox
    Friend WithEvents ltime As System.Windows.Forms.Label
End Class
