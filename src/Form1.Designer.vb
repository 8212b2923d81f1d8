<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.編集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日記DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日記を書くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.日記を読むToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.使い方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mokuhyou = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.panejyaku = New System.Windows.Forms.Panel
        Me.Bjremove = New System.Windows.Forms.Button
        Me.Bju = New System.Windows.Forms.Button
        Me.Bjd = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Bjtuika = New System.Windows.Forms.Button
        Me.sinjyaku = New System.Windows.Forms.TextBox
        Me.Bjhenkou = New System.Windows.Forms.Button
        Me.jyakulis = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.sinkai = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.panemoku = New System.Windows.Forms.Panel
        Me.Bmsakujyo = New System.Windows.Forms.Button
        Me.Bmzenmoku = New System.Windows.Forms.Button
        Me.Bmtuiki = New System.Windows.Forms.Button
        Me.mokulis = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tuikiran = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Bmsettei = New System.Windows.Forms.Button
        Me.sinmoku = New System.Windows.Forms.TextBox
        Me.kako = New System.Windows.Forms.Label
        Me.paneren = New System.Windows.Forms.Panel
        Me.Brremove = New System.Windows.Forms.Button
        Me.Brd = New System.Windows.Forms.Button
        Me.Bru = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.tar = New System.Windows.Forms.RadioButton
        Me.sotor = New System.Windows.Forms.RadioButton
        Me.ier = New System.Windows.Forms.RadioButton
        Me.Brtuika = New System.Windows.Forms.Button
        Me.sinren = New System.Windows.Forms.TextBox
        Me.Brhenkou = New System.Windows.Forms.Button
        Me.renlis = New System.Windows.Forms.ListBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.rensyuu = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.panel1 = New System.Windows.Forms.Panel
        Me.da = New System.Windows.Forms.Label
        Me.tuiki = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.panejyaku.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.panemoku.SuspendLayout()
        Me.paneren.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.日記DToolStripMenuItem, Me.ToolStripMenuItem1, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(585, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.編集ToolStripMenuItem, Me.終了ToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '編集ToolStripMenuItem
        '
        Me.編集ToolStripMenuItem.Name = "編集ToolStripMenuItem"
        Me.編集ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.編集ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.編集ToolStripMenuItem.Text = "編集"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        '日記DToolStripMenuItem
        '
        Me.日記DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日記を書くToolStripMenuItem, Me.日記を読むToolStripMenuItem})
        Me.日記DToolStripMenuItem.Name = "日記DToolStripMenuItem"
        Me.日記DToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.日記DToolStripMenuItem.Text = "日記(&D)"
        '
        '日記を書くToolStripMenuItem
        '
        Me.日記を書くToolStripMenuItem.Name = "日記を書くToolStripMenuItem"
        Me.日記を書くToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.日記を書くToolStripMenuItem.Text = "日記を書く(&W)"
        '
        '日記を読むToolStripMenuItem
        '
        Me.日記を読むToolStripMenuItem.Name = "日記を読むToolStripMenuItem"
        Me.日記を読むToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.日記を読むToolStripMenuItem.Text = "日記を読む(&R)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripMenuItem1.Text = "カレンダー(&C)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使い方ToolStripMenuItem, Me.バージョン情報ToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '使い方ToolStripMenuItem
        '
        Me.使い方ToolStripMenuItem.Name = "使い方ToolStripMenuItem"
        Me.使い方ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.使い方ToolStripMenuItem.Text = "使い方(&U)"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'mokuhyou
        '
        Me.mokuhyou.AutoSize = True
        Me.mokuhyou.Font = New System.Drawing.Font("Impact", 35.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mokuhyou.ForeColor = System.Drawing.Color.Black
        Me.mokuhyou.Location = New System.Drawing.Point(9, 40)
        Me.mokuhyou.Name = "mokuhyou"
        Me.mokuhyou.Size = New System.Drawing.Size(129, 59)
        Me.mokuhyou.TabIndex = 1
        Me.mokuhyou.Text = "目標"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(47, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "技術＆弱点"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(128, 150)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "目標設定"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(290, 150)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "日記"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'panejyaku
        '
        Me.panejyaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.panejyaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panejyaku.Controls.Add(Me.Bjremove)
        Me.panejyaku.Controls.Add(Me.Bju)
        Me.panejyaku.Controls.Add(Me.Bjd)
        Me.panejyaku.Controls.Add(Me.Panel3)
        Me.panejyaku.Controls.Add(Me.Bjhenkou)
        Me.panejyaku.Controls.Add(Me.jyakulis)
        Me.panejyaku.Controls.Add(Me.Label5)
        Me.panejyaku.Controls.Add(Me.sinkai)
        Me.panejyaku.Controls.Add(Me.label4)
        Me.panejyaku.Location = New System.Drawing.Point(20, 35)
        Me.panejyaku.Name = "panejyaku"
        Me.panejyaku.Size = New System.Drawing.Size(510, 258)
        Me.panejyaku.TabIndex = 2
        '
        'Bjremove
        '
        Me.Bjremove.Location = New System.Drawing.Point(217, 133)
        Me.Bjremove.Name = "Bjremove"
        Me.Bjremove.Size = New System.Drawing.Size(38, 23)
        Me.Bjremove.TabIndex = 16
        Me.Bjremove.Text = "削除"
        Me.Bjremove.UseVisualStyleBackColor = True
        '
        'Bju
        '
        Me.Bju.Location = New System.Drawing.Point(217, 62)
        Me.Bju.Name = "Bju"
        Me.Bju.Size = New System.Drawing.Size(38, 23)
        Me.Bju.TabIndex = 15
        Me.Bju.Text = "上へ"
        Me.Bju.UseVisualStyleBackColor = True
        '
        'Bjd
        '
        Me.Bjd.Location = New System.Drawing.Point(217, 91)
        Me.Bjd.Name = "Bjd"
        Me.Bjd.Size = New System.Drawing.Size(38, 23)
        Me.Bjd.TabIndex = 14
        Me.Bjd.Text = "下へ"
        Me.Bjd.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Bjtuika)
        Me.Panel3.Controls.Add(Me.sinjyaku)
        Me.Panel3.Location = New System.Drawing.Point(15, 205)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(282, 46)
        Me.Panel3.TabIndex = 8
        '
        'Bjtuika
        '
        Me.Bjtuika.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bjtuika.Location = New System.Drawing.Point(208, 14)
        Me.Bjtuika.Name = "Bjtuika"
        Me.Bjtuika.Size = New System.Drawing.Size(63, 19)
        Me.Bjtuika.TabIndex = 6
        Me.Bjtuika.Text = "追加"
        Me.Bjtuika.UseVisualStyleBackColor = True
        '
        'sinjyaku
        '
        Me.sinjyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sinjyaku.Location = New System.Drawing.Point(11, 14)
        Me.sinjyaku.Name = "sinjyaku"
        Me.sinjyaku.Size = New System.Drawing.Size(185, 19)
        Me.sinjyaku.TabIndex = 5
        '
        'Bjhenkou
        '
        Me.Bjhenkou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bjhenkou.Location = New System.Drawing.Point(419, 199)
        Me.Bjhenkou.Name = "Bjhenkou"
        Me.Bjhenkou.Size = New System.Drawing.Size(74, 24)
        Me.Bjhenkou.TabIndex = 7
        Me.Bjhenkou.Text = "変更"
        Me.Bjhenkou.UseVisualStyleBackColor = True
        '
        'jyakulis
        '
        Me.jyakulis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.jyakulis.FormattingEnabled = True
        Me.jyakulis.ItemHeight = 12
        Me.jyakulis.Location = New System.Drawing.Point(23, 41)
        Me.jyakulis.Name = "jyakulis"
        Me.jyakulis.ScrollAlwaysVisible = True
        Me.jyakulis.Size = New System.Drawing.Size(188, 148)
        Me.jyakulis.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(269, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(232, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "詳細＆改善法(Enter使用不可）"
        '
        'sinkai
        '
        Me.sinkai.AcceptsTab = True
        Me.sinkai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sinkai.Location = New System.Drawing.Point(274, 41)
        Me.sinkai.Multiline = True
        Me.sinkai.Name = "sinkai"
        Me.sinkai.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.sinkai.Size = New System.Drawing.Size(219, 148)
        Me.sinkai.TabIndex = 2
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.label4.Location = New System.Drawing.Point(26, 16)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(120, 16)
        Me.label4.TabIndex = 1
        Me.label4.Text = "技術＆弱点一覧"
        '
        'panemoku
        '
        Me.panemoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.panemoku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panemoku.Controls.Add(Me.Bmsakujyo)
        Me.panemoku.Controls.Add(Me.Bmzenmoku)
        Me.panemoku.Controls.Add(Me.Bmtuiki)
        Me.panemoku.Controls.Add(Me.mokulis)
        Me.panemoku.Controls.Add(Me.Label3)
        Me.panemoku.Controls.Add(Me.tuikiran)
        Me.panemoku.Controls.Add(Me.Label2)
        Me.panemoku.Controls.Add(Me.Bmsettei)
        Me.panemoku.Controls.Add(Me.sinmoku)
        Me.panemoku.Controls.Add(Me.kako)
        Me.panemoku.Location = New System.Drawing.Point(20, 35)
        Me.panemoku.Name = "panemoku"
        Me.panemoku.Size = New System.Drawing.Size(510, 258)
        Me.panemoku.TabIndex = 9
        Me.panemoku.Visible = False
        '
        'Bmsakujyo
        '
        Me.Bmsakujyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bmsakujyo.Location = New System.Drawing.Point(131, 219)
        Me.Bmsakujyo.Name = "Bmsakujyo"
        Me.Bmsakujyo.Size = New System.Drawing.Size(63, 19)
        Me.Bmsakujyo.TabIndex = 12
        Me.Bmsakujyo.Text = "削除"
        Me.Bmsakujyo.UseVisualStyleBackColor = True
        '
        'Bmzenmoku
        '
        Me.Bmzenmoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bmzenmoku.Location = New System.Drawing.Point(233, 51)
        Me.Bmzenmoku.Name = "Bmzenmoku"
        Me.Bmzenmoku.Size = New System.Drawing.Size(43, 20)
        Me.Bmzenmoku.TabIndex = 11
        Me.Bmzenmoku.Text = "前の"
        Me.Bmzenmoku.UseVisualStyleBackColor = True
        '
        'Bmtuiki
        '
        Me.Bmtuiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bmtuiki.Location = New System.Drawing.Point(233, 133)
        Me.Bmtuiki.Name = "Bmtuiki"
        Me.Bmtuiki.Size = New System.Drawing.Size(44, 20)
        Me.Bmtuiki.TabIndex = 10
        Me.Bmtuiki.Text = "同じ"
        Me.Bmtuiki.UseVisualStyleBackColor = True
        '
        'mokulis
        '
        Me.mokulis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mokulis.FormattingEnabled = True
        Me.mokulis.ItemHeight = 12
        Me.mokulis.Location = New System.Drawing.Point(26, 41)
        Me.mokulis.Name = "mokulis"
        Me.mokulis.ScrollAlwaysVisible = True
        Me.mokulis.Size = New System.Drawing.Size(171, 160)
        Me.mokulis.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(230, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "追 記"
        '
        'tuikiran
        '
        Me.tuikiran.AllowDrop = True
        Me.tuikiran.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tuikiran.Location = New System.Drawing.Point(294, 94)
        Me.tuikiran.MaxLength = 100
        Me.tuikiran.Multiline = True
        Me.tuikiran.Name = "tuikiran"
        Me.tuikiran.Size = New System.Drawing.Size(171, 105)
        Me.tuikiran.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(230, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "新目標"
        '
        'Bmsettei
        '
        Me.Bmsettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bmsettei.Location = New System.Drawing.Point(340, 219)
        Me.Bmsettei.Name = "Bmsettei"
        Me.Bmsettei.Size = New System.Drawing.Size(103, 19)
        Me.Bmsettei.TabIndex = 5
        Me.Bmsettei.Text = "目標に設定"
        Me.Bmsettei.UseVisualStyleBackColor = True
        '
        'sinmoku
        '
        Me.sinmoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sinmoku.Location = New System.Drawing.Point(294, 41)
        Me.sinmoku.MaxLength = 15
        Me.sinmoku.Name = "sinmoku"
        Me.sinmoku.Size = New System.Drawing.Size(171, 19)
        Me.sinmoku.TabIndex = 4
        '
        'kako
        '
        Me.kako.AutoSize = True
        Me.kako.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kako.Location = New System.Drawing.Point(26, 16)
        Me.kako.Name = "kako"
        Me.kako.Size = New System.Drawing.Size(72, 16)
        Me.kako.TabIndex = 3
        Me.kako.Text = "前の目標"
        '
        'paneren
        '
        Me.paneren.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.paneren.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.paneren.Controls.Add(Me.Brremove)
        Me.paneren.Controls.Add(Me.Brd)
        Me.paneren.Controls.Add(Me.Bru)
        Me.paneren.Controls.Add(Me.Panel2)
        Me.paneren.Controls.Add(Me.Brhenkou)
        Me.paneren.Controls.Add(Me.renlis)
        Me.paneren.Controls.Add(Me.Label6)
        Me.paneren.Controls.Add(Me.rensyuu)
        Me.paneren.Controls.Add(Me.Label7)
        Me.paneren.Location = New System.Drawing.Point(20, 35)
        Me.paneren.Name = "paneren"
        Me.paneren.Size = New System.Drawing.Size(510, 258)
        Me.paneren.TabIndex = 13
        '
        'Brremove
        '
        Me.Brremove.Location = New System.Drawing.Point(216, 133)
        Me.Brremove.Name = "Brremove"
        Me.Brremove.Size = New System.Drawing.Size(38, 23)
        Me.Brremove.TabIndex = 14
        Me.Brremove.Text = "削除"
        Me.Brremove.UseVisualStyleBackColor = True
        '
        'Brd
        '
        Me.Brd.Location = New System.Drawing.Point(217, 91)
        Me.Brd.Name = "Brd"
        Me.Brd.Size = New System.Drawing.Size(37, 23)
        Me.Brd.TabIndex = 13
        Me.Brd.Text = "下へ"
        Me.Brd.UseVisualStyleBackColor = True
        '
        'Bru
        '
        Me.Bru.Location = New System.Drawing.Point(217, 62)
        Me.Bru.Name = "Bru"
        Me.Bru.Size = New System.Drawing.Size(38, 23)
        Me.Bru.TabIndex = 12
        Me.Bru.Text = "上へ"
        Me.Bru.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Panel2.Controls.Add(Me.tar)
        Me.Panel2.Controls.Add(Me.sotor)
        Me.Panel2.Controls.Add(Me.ier)
        Me.Panel2.Controls.Add(Me.Brtuika)
        Me.Panel2.Controls.Add(Me.sinren)
        Me.Panel2.Location = New System.Drawing.Point(15, 195)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(308, 56)
        Me.Panel2.TabIndex = 11
        '
        'tar
        '
        Me.tar.AutoSize = True
        Me.tar.Location = New System.Drawing.Point(157, 33)
        Me.tar.Name = "tar"
        Me.tar.Size = New System.Drawing.Size(74, 16)
        Me.tar.TabIndex = 10
        Me.tar.Text = "その他(◇)"
        Me.tar.UseVisualStyleBackColor = True
        '
        'sotor
        '
        Me.sotor.AutoSize = True
        Me.sotor.Location = New System.Drawing.Point(84, 34)
        Me.sotor.Name = "sotor"
        Me.sotor.Size = New System.Drawing.Size(67, 16)
        Me.sotor.TabIndex = 9
        Me.sotor.Text = "外練(○)"
        Me.sotor.UseVisualStyleBackColor = True
        '
        'ier
        '
        Me.ier.AutoSize = True
        Me.ier.Location = New System.Drawing.Point(11, 33)
        Me.ier.Name = "ier"
        Me.ier.Size = New System.Drawing.Size(67, 16)
        Me.ier.TabIndex = 8
        Me.ier.Text = "家練(☆)"
        Me.ier.UseVisualStyleBackColor = True
        '
        'Brtuika
        '
        Me.Brtuika.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Brtuika.Location = New System.Drawing.Point(234, 32)
        Me.Brtuika.Name = "Brtuika"
        Me.Brtuika.Size = New System.Drawing.Size(63, 19)
        Me.Brtuika.TabIndex = 6
        Me.Brtuika.Text = "追加"
        Me.Brtuika.UseVisualStyleBackColor = True
        '
        'sinren
        '
        Me.sinren.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sinren.Location = New System.Drawing.Point(17, 10)
        Me.sinren.Name = "sinren"
        Me.sinren.Size = New System.Drawing.Size(185, 19)
        Me.sinren.TabIndex = 5
        '
        'Brhenkou
        '
        Me.Brhenkou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Brhenkou.Location = New System.Drawing.Point(419, 199)
        Me.Brhenkou.Name = "Brhenkou"
        Me.Brhenkou.Size = New System.Drawing.Size(74, 25)
        Me.Brhenkou.TabIndex = 7
        Me.Brhenkou.Text = "変更"
        Me.Brhenkou.UseVisualStyleBackColor = True
        '
        'renlis
        '
        Me.renlis.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.renlis.FormattingEnabled = True
        Me.renlis.ItemHeight = 12
        Me.renlis.Location = New System.Drawing.Point(23, 41)
        Me.renlis.Name = "renlis"
        Me.renlis.Size = New System.Drawing.Size(188, 148)
        Me.renlis.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(269, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "詳細(Enter使用不可）"
        '
        'rensyuu
        '
        Me.rensyuu.AcceptsTab = True
        Me.rensyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rensyuu.Location = New System.Drawing.Point(272, 41)
        Me.rensyuu.Multiline = True
        Me.rensyuu.Name = "rensyuu"
        Me.rensyuu.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.rensyuu.Size = New System.Drawing.Size(221, 146)
        Me.rensyuu.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "練習メニュー"
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.paneren)
        Me.panel1.Controls.Add(Me.panemoku)
        Me.panel1.Controls.Add(Me.panejyaku)
        Me.panel1.Controls.Add(Me.da)
        Me.panel1.Controls.Add(Me.Button4)
        Me.panel1.Controls.Add(Me.Button5)
        Me.panel1.Controls.Add(Me.Button13)
        Me.panel1.Location = New System.Drawing.Point(22, 180)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(551, 315)
        Me.panel1.TabIndex = 6
        '
        'da
        '
        Me.da.AutoSize = True
        Me.da.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.da.Location = New System.Drawing.Point(50, 10)
        Me.da.Name = "da"
        Me.da.Size = New System.Drawing.Size(109, 19)
        Me.da.TabIndex = 8
        Me.da.Text = "技術＆弱点"
        '
        'tuiki
        '
        Me.tuiki.AutoEllipsis = True
        Me.tuiki.AutoSize = True
        Me.tuiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tuiki.Location = New System.Drawing.Point(44, 104)
        Me.tuiki.Name = "tuiki"
        Me.tuiki.Size = New System.Drawing.Size(37, 15)
        Me.tuiki.TabIndex = 7
        Me.tuiki.Text = "追記"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 87.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(95, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(378, 132)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "sports"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(209, 150)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "練習メニュー"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(267, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "レシーブ練習"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(348, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "反応練習"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(429, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(101, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "筋力トレーニング"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(585, 499)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.tuiki)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.mokuhyou)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "sports master"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.panejyaku.ResumeLayout(False)
        Me.panejyaku.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.panemoku.ResumeLayout(False)
        Me.panemoku.PerformLayout()
        Me.paneren.ResumeLayout(False)
        Me.paneren.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mokuhyou As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bmsettei As System.Windows.Forms.Button
    Friend WithEvents sinmoku As System.Windows.Forms.TextBox
    Friend WithEvents kako As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tuikiran As System.Windows.Forms.TextBox
    Friend WithEvents panemoku As System.Windows.Forms.Panel
    Friend WithEvents panejyaku As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sinkai As System.Windows.Forms.TextBox
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents tuiki As System.Windows.Forms.Label
    Friend WithEvents mokulis As System.Windows.Forms.ListBox
    Friend WithEvents Bmtuiki As System.Windows.Forms.Button
    Friend WithEvents Bmzenmoku As System.Windows.Forms.Button
    Friend WithEvents Bmsakujyo As System.Windows.Forms.Button
    Friend WithEvents jyakulis As System.Windows.Forms.ListBox
    Friend WithEvents Bjtuika As System.Windows.Forms.Button
    Friend WithEvents sinjyaku As System.Windows.Forms.TextBox
    Friend WithEvents Bjhenkou As System.Windows.Forms.Button
    Friend WithEvents da As System.Windows.Forms.Label
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日記DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日記を書くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日記を読むToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 使い方ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents paneren As System.Windows.Forms.Panel
    Friend WithEvents Brhenkou As System.Windows.Forms.Button
    Friend WithEvents Brtuika As System.Windows.Forms.Button
    Friend WithEvents sinren As System.Windows.Forms.TextBox
    Friend WithEvents renlis As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rensyuu As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sotor As System.Windows.Forms.RadioButton
    Friend WithEvents ier As System.Windows.Forms.RadioButton
    Friend WithEvents tar As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Brd As System.Windows.Forms.Button
    Friend WithEvents Bru As System.Windows.Forms.Button
    Friend WithEvents Bju As System.Windows.Forms.Button
    Friend WithEvents Bjd As System.Windows.Forms.Button
    Friend WithEvents Brremove As System.Windows.Forms.Button
    Friend WithEvents Bjremove As System.Windows.Forms.Button
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button

End Class
