<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nikki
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
        Me.writeb = New System.Windows.Forms.Button()
        Me.readb = New System.Windows.Forms.Button()
        Me.writet = New System.Windows.Forms.TextBox()
        Me.button3 = New System.Windows.Forms.Button()
        Me.writep = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.readp = New System.Windows.Forms.Panel()
        Me.readt = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.writep.SuspendLayout()
        Me.readp.SuspendLayout()
        Me.SuspendLayout()
        '
        'writeb
        '
        Me.writeb.BackColor = System.Drawing.Color.White
        Me.writeb.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.writeb.Location = New System.Drawing.Point(182, 13)
        Me.writeb.Name = "writeb"
        Me.writeb.Size = New System.Drawing.Size(127, 34)
        Me.writeb.TabIndex = 0
        Me.writeb.Text = "WRITE"
        Me.writeb.UseVisualStyleBackColor = False
        '
        'readb
        '
        Me.readb.BackColor = System.Drawing.Color.White
        Me.readb.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.readb.Location = New System.Drawing.Point(40, 13)
        Me.readb.Name = "readb"
        Me.readb.Size = New System.Drawing.Size(136, 33)
        Me.readb.TabIndex = 1
        Me.readb.Text = "READ"
        Me.readb.UseVisualStyleBackColor = False
        '
        'writet
        '
        Me.writet.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.writet.Location = New System.Drawing.Point(23, 34)
        Me.writet.Multiline = True
        Me.writet.Name = "writet"
        Me.writet.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.writet.Size = New System.Drawing.Size(319, 132)
        Me.writet.TabIndex = 2
        '
        'button3
        '
        Me.button3.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button3.Location = New System.Drawing.Point(224, 172)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(117, 31)
        Me.button3.TabIndex = 3
        Me.button3.Text = "OK"
        Me.button3.UseVisualStyleBackColor = True
        '
        'writep
        '
        Me.writep.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.writep.Controls.Add(Me.TextBox1)
        Me.writep.Controls.Add(Me.button3)
        Me.writep.Controls.Add(Me.writet)
        Me.writep.Location = New System.Drawing.Point(40, 73)
        Me.writep.Name = "writep"
        Me.writep.Size = New System.Drawing.Size(375, 203)
        Me.writep.TabIndex = 4
        Me.writep.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(23, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(319, 19)
        Me.TextBox1.TabIndex = 6
        '
        'readp
        '
        Me.readp.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.readp.Controls.Add(Me.readt)
        Me.readp.Controls.Add(Me.ComboBox1)
        Me.readp.Location = New System.Drawing.Point(40, 73)
        Me.readp.Name = "readp"
        Me.readp.Size = New System.Drawing.Size(372, 203)
        Me.readp.TabIndex = 5
        '
        'readt
        '
        Me.readt.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.readt.Location = New System.Drawing.Point(20, 38)
        Me.readt.Multiline = True
        Me.readt.Name = "readt"
        Me.readt.ReadOnly = True
        Me.readt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.readt.Size = New System.Drawing.Size(321, 143)
        Me.readt.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(23, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 20)
        Me.ComboBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.Font = New System.Drawing.Font("Georgia", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(0, 304)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(452, 32)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "CLOSE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'nikki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(452, 336)
        Me.Controls.Add(Me.readp)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.readb)
        Me.Controls.Add(Me.writep)
        Me.Controls.Add(Me.writeb)
        Me.Name = "nikki"
        Me.Text = "日記"
        Me.writep.ResumeLayout(False)
        Me.writep.PerformLayout()
        Me.readp.ResumeLayout(False)
        Me.readp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents writeb As System.Windows.Forms.Button
    Friend WithEvents readb As System.Windows.Forms.Button
    Friend WithEvents writet As System.Windows.Forms.TextBox
    Friend WithEvents button3 As System.Windows.Forms.Button
    Friend WithEvents writep As System.Windows.Forms.Panel
    Friend WithEvents readp As System.Windows.Forms.Panel
    Friend WithEvents readt As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
