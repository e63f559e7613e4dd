<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formAdminSet
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formAdminSet))
        Me.Label1 = New System.Windows.Forms.Label
        Me.numFontSize = New System.Windows.Forms.NumericUpDown
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.tabMe = New System.Windows.Forms.TabControl
        Me.tabBase = New System.Windows.Forms.TabPage
        Me.btnTextSizeSample = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.checkAutoDel = New System.Windows.Forms.CheckBox
        Me.nudInterval = New System.Windows.Forms.NumericUpDown
        Me.checkAutoReload = New System.Windows.Forms.CheckBox
        Me.checkMaximum = New System.Windows.Forms.CheckBox
        Me.checkTalkMemo = New System.Windows.Forms.CheckBox
        Me.txbMenu = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tabColor = New System.Windows.Forms.TabPage
        Me.btnFColor01 = New System.Windows.Forms.Button
        Me.groupSample = New System.Windows.Forms.GroupBox
        Me.btnSampleMenu = New System.Windows.Forms.Button
        Me.btnSample02 = New System.Windows.Forms.Button
        Me.btnSample01 = New System.Windows.Forms.Button
        Me.btnBColorMenu = New System.Windows.Forms.Button
        Me.btnFColorMenu = New System.Windows.Forms.Button
        Me.btnBColor02 = New System.Windows.Forms.Button
        Me.btnFColor02 = New System.Windows.Forms.Button
        Me.btnBColor01 = New System.Windows.Forms.Button
        Me.tabSoftalk = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.woman02 = New System.Windows.Forms.RadioButton
        Me.woman01 = New System.Windows.Forms.RadioButton
        Me.man02 = New System.Windows.Forms.RadioButton
        Me.man01 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numVolume = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.numSpeed = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.tabExport = New System.Windows.Forms.TabPage
        Me.btnExport = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txbLicense = New System.Windows.Forms.TextBox
        CType(Me.numFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMe.SuspendLayout()
        Me.tabBase.SuspendLayout()
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabColor.SuspendLayout()
        Me.groupSample.SuspendLayout()
        Me.tabSoftalk.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExport.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "フォントの大きさ"
        '
        'numFontSize
        '
        Me.numFontSize.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFontSize.Location = New System.Drawing.Point(89, 13)
        Me.numFontSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numFontSize.Name = "numFontSize"
        Me.numFontSize.Size = New System.Drawing.Size(76, 20)
        Me.numFontSize.TabIndex = 3
        Me.numFontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numFontSize.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(441, 319)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 26)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(365, 319)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 26)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(289, 319)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(70, 26)
        Me.btnApply.TabIndex = 8
        Me.btnApply.Text = "適用"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'tabMe
        '
        Me.tabMe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMe.Controls.Add(Me.tabBase)
        Me.tabMe.Controls.Add(Me.tabColor)
        Me.tabMe.Controls.Add(Me.tabSoftalk)
        Me.tabMe.Controls.Add(Me.tabExport)
        Me.tabMe.Location = New System.Drawing.Point(12, 12)
        Me.tabMe.Name = "tabMe"
        Me.tabMe.SelectedIndex = 0
        Me.tabMe.Size = New System.Drawing.Size(503, 301)
        Me.tabMe.TabIndex = 5
        '
        'tabBase
        '
        Me.tabBase.Controls.Add(Me.btnTextSizeSample)
        Me.tabBase.Controls.Add(Me.Label8)
        Me.tabBase.Controls.Add(Me.Label5)
        Me.tabBase.Controls.Add(Me.checkAutoDel)
        Me.tabBase.Controls.Add(Me.nudInterval)
        Me.tabBase.Controls.Add(Me.checkAutoReload)
        Me.tabBase.Controls.Add(Me.checkMaximum)
        Me.tabBase.Controls.Add(Me.checkTalkMemo)
        Me.tabBase.Controls.Add(Me.txbMenu)
        Me.tabBase.Controls.Add(Me.Label4)
        Me.tabBase.Controls.Add(Me.Label1)
        Me.tabBase.Controls.Add(Me.numFontSize)
        Me.tabBase.Location = New System.Drawing.Point(4, 22)
        Me.tabBase.Name = "tabBase"
        Me.tabBase.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBase.Size = New System.Drawing.Size(482, 270)
        Me.tabBase.TabIndex = 0
        Me.tabBase.Text = "基本設定"
        Me.tabBase.UseVisualStyleBackColor = True
        '
        'btnTextSizeSample
        '
        Me.btnTextSizeSample.Location = New System.Drawing.Point(174, 9)
        Me.btnTextSizeSample.Name = "btnTextSizeSample"
        Me.btnTextSizeSample.Size = New System.Drawing.Size(76, 27)
        Me.btnTextSizeSample.TabIndex = 13
        Me.btnTextSizeSample.Text = "サンプル"
        Me.btnTextSizeSample.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(154, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(147, 12)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "秒　(※最大59秒。60で無効)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 204)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "自動ボタン送り"
        '
        'checkAutoDel
        '
        Me.checkAutoDel.AutoSize = True
        Me.checkAutoDel.Location = New System.Drawing.Point(8, 117)
        Me.checkAutoDel.Name = "checkAutoDel"
        Me.checkAutoDel.Size = New System.Drawing.Size(319, 16)
        Me.checkAutoDel.TabIndex = 10
        Me.checkAutoDel.Text = "しゃべった後テキストを削除する (※再起動後に有効になります)"
        Me.checkAutoDel.UseVisualStyleBackColor = True
        '
        'nudInterval
        '
        Me.nudInterval.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudInterval.Location = New System.Drawing.Point(88, 201)
        Me.nudInterval.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudInterval.Name = "nudInterval"
        Me.nudInterval.Size = New System.Drawing.Size(60, 20)
        Me.nudInterval.TabIndex = 10
        Me.nudInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudInterval.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'checkAutoReload
        '
        Me.checkAutoReload.AutoSize = True
        Me.checkAutoReload.Location = New System.Drawing.Point(8, 146)
        Me.checkAutoReload.Name = "checkAutoReload"
        Me.checkAutoReload.Size = New System.Drawing.Size(242, 16)
        Me.checkAutoReload.TabIndex = 9
        Me.checkAutoReload.Text = "テキストを入力すると自動で最初の画面に戻る"
        Me.checkAutoReload.UseVisualStyleBackColor = True
        '
        'checkMaximum
        '
        Me.checkMaximum.AutoSize = True
        Me.checkMaximum.Location = New System.Drawing.Point(8, 175)
        Me.checkMaximum.Name = "checkMaximum"
        Me.checkMaximum.Size = New System.Drawing.Size(268, 16)
        Me.checkMaximum.TabIndex = 8
        Me.checkMaximum.Text = "最大化で起動する　(※再起動後に有効になります)"
        Me.checkMaximum.UseVisualStyleBackColor = True
        '
        'checkTalkMemo
        '
        Me.checkTalkMemo.AutoSize = True
        Me.checkTalkMemo.Location = New System.Drawing.Point(8, 88)
        Me.checkTalkMemo.Name = "checkTalkMemo"
        Me.checkTalkMemo.Size = New System.Drawing.Size(182, 16)
        Me.checkTalkMemo.TabIndex = 7
        Me.checkTalkMemo.Text = "しゃべったことをテキストで保存する"
        Me.checkTalkMemo.UseVisualStyleBackColor = True
        '
        'txbMenu
        '
        Me.txbMenu.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txbMenu.Location = New System.Drawing.Point(110, 50)
        Me.txbMenu.Name = "txbMenu"
        Me.txbMenu.Size = New System.Drawing.Size(98, 19)
        Me.txbMenu.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "「どうする？」の名称"
        '
        'tabColor
        '
        Me.tabColor.Controls.Add(Me.btnFColor01)
        Me.tabColor.Controls.Add(Me.groupSample)
        Me.tabColor.Controls.Add(Me.btnBColorMenu)
        Me.tabColor.Controls.Add(Me.btnFColorMenu)
        Me.tabColor.Controls.Add(Me.btnBColor02)
        Me.tabColor.Controls.Add(Me.btnFColor02)
        Me.tabColor.Controls.Add(Me.btnBColor01)
        Me.tabColor.Location = New System.Drawing.Point(4, 22)
        Me.tabColor.Name = "tabColor"
        Me.tabColor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabColor.Size = New System.Drawing.Size(495, 275)
        Me.tabColor.TabIndex = 3
        Me.tabColor.Text = "色"
        Me.tabColor.UseVisualStyleBackColor = True
        '
        'btnFColor01
        '
        Me.btnFColor01.Location = New System.Drawing.Point(188, 27)
        Me.btnFColor01.Name = "btnFColor01"
        Me.btnFColor01.Size = New System.Drawing.Size(120, 38)
        Me.btnFColor01.TabIndex = 11
        Me.btnFColor01.Text = "文字色変更"
        Me.btnFColor01.UseVisualStyleBackColor = True
        '
        'groupSample
        '
        Me.groupSample.Controls.Add(Me.btnSampleMenu)
        Me.groupSample.Controls.Add(Me.btnSample02)
        Me.groupSample.Controls.Add(Me.btnSample01)
        Me.groupSample.Location = New System.Drawing.Point(13, 6)
        Me.groupSample.Name = "groupSample"
        Me.groupSample.Size = New System.Drawing.Size(169, 259)
        Me.groupSample.TabIndex = 10
        Me.groupSample.TabStop = False
        Me.groupSample.Text = "サンプル"
        '
        'btnSampleMenu
        '
        Me.btnSampleMenu.AutoEllipsis = True
        Me.btnSampleMenu.FlatAppearance.BorderSize = 2
        Me.btnSampleMenu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnSampleMenu.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSampleMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSampleMenu.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSampleMenu.Location = New System.Drawing.Point(6, 171)
        Me.btnSampleMenu.Name = "btnSampleMenu"
        Me.btnSampleMenu.Size = New System.Drawing.Size(147, 69)
        Me.btnSampleMenu.TabIndex = 3
        Me.btnSampleMenu.TabStop = False
        Me.btnSampleMenu.Text = "メニュー"
        Me.btnSampleMenu.UseVisualStyleBackColor = True
        '
        'btnSample02
        '
        Me.btnSample02.AutoEllipsis = True
        Me.btnSample02.FlatAppearance.BorderSize = 2
        Me.btnSample02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnSample02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSample02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSample02.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSample02.Location = New System.Drawing.Point(6, 96)
        Me.btnSample02.Name = "btnSample02"
        Me.btnSample02.Size = New System.Drawing.Size(147, 69)
        Me.btnSample02.TabIndex = 2
        Me.btnSample02.TabStop = False
        Me.btnSample02.Text = "二層目"
        Me.btnSample02.UseVisualStyleBackColor = True
        '
        'btnSample01
        '
        Me.btnSample01.AutoEllipsis = True
        Me.btnSample01.FlatAppearance.BorderSize = 2
        Me.btnSample01.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnSample01.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSample01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSample01.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSample01.Location = New System.Drawing.Point(6, 21)
        Me.btnSample01.Name = "btnSample01"
        Me.btnSample01.Size = New System.Drawing.Size(147, 69)
        Me.btnSample01.TabIndex = 1
        Me.btnSample01.TabStop = False
        Me.btnSample01.Text = "一層目"
        Me.btnSample01.UseVisualStyleBackColor = True
        '
        'btnBColorMenu
        '
        Me.btnBColorMenu.Location = New System.Drawing.Point(314, 177)
        Me.btnBColorMenu.Name = "btnBColorMenu"
        Me.btnBColorMenu.Size = New System.Drawing.Size(120, 38)
        Me.btnBColorMenu.TabIndex = 9
        Me.btnBColorMenu.Text = "背景色変更"
        Me.btnBColorMenu.UseVisualStyleBackColor = True
        '
        'btnFColorMenu
        '
        Me.btnFColorMenu.Location = New System.Drawing.Point(188, 177)
        Me.btnFColorMenu.Name = "btnFColorMenu"
        Me.btnFColorMenu.Size = New System.Drawing.Size(120, 38)
        Me.btnFColorMenu.TabIndex = 8
        Me.btnFColorMenu.Text = "文字色変更"
        Me.btnFColorMenu.UseVisualStyleBackColor = True
        '
        'btnBColor02
        '
        Me.btnBColor02.Location = New System.Drawing.Point(314, 102)
        Me.btnBColor02.Name = "btnBColor02"
        Me.btnBColor02.Size = New System.Drawing.Size(120, 38)
        Me.btnBColor02.TabIndex = 7
        Me.btnBColor02.Text = "背景色変更"
        Me.btnBColor02.UseVisualStyleBackColor = True
        '
        'btnFColor02
        '
        Me.btnFColor02.Location = New System.Drawing.Point(188, 102)
        Me.btnFColor02.Name = "btnFColor02"
        Me.btnFColor02.Size = New System.Drawing.Size(120, 38)
        Me.btnFColor02.TabIndex = 6
        Me.btnFColor02.Text = "文字色変更"
        Me.btnFColor02.UseVisualStyleBackColor = True
        '
        'btnBColor01
        '
        Me.btnBColor01.Location = New System.Drawing.Point(314, 27)
        Me.btnBColor01.Name = "btnBColor01"
        Me.btnBColor01.Size = New System.Drawing.Size(120, 38)
        Me.btnBColor01.TabIndex = 5
        Me.btnBColor01.Text = "背景色変更"
        Me.btnBColor01.UseVisualStyleBackColor = True
        '
        'tabSoftalk
        '
        Me.tabSoftalk.Controls.Add(Me.GroupBox2)
        Me.tabSoftalk.Controls.Add(Me.GroupBox1)
        Me.tabSoftalk.Location = New System.Drawing.Point(4, 22)
        Me.tabSoftalk.Name = "tabSoftalk"
        Me.tabSoftalk.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSoftalk.Size = New System.Drawing.Size(482, 270)
        Me.tabSoftalk.TabIndex = 4
        Me.tabSoftalk.Text = "SofTalk"
        Me.tabSoftalk.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.woman02)
        Me.GroupBox2.Controls.Add(Me.woman01)
        Me.GroupBox2.Controls.Add(Me.man02)
        Me.GroupBox2.Controls.Add(Me.man01)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(470, 171)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "声色"
        '
        'woman02
        '
        Me.woman02.AutoSize = True
        Me.woman02.Location = New System.Drawing.Point(14, 44)
        Me.woman02.Name = "woman02"
        Me.woman02.Size = New System.Drawing.Size(126, 16)
        Me.woman02.TabIndex = 13
        Me.woman02.TabStop = True
        Me.woman02.Text = "女性2(声が少し低め)"
        Me.woman02.UseVisualStyleBackColor = True
        '
        'woman01
        '
        Me.woman01.AutoSize = True
        Me.woman01.Checked = True
        Me.woman01.Location = New System.Drawing.Point(14, 22)
        Me.woman01.Name = "woman01"
        Me.woman01.Size = New System.Drawing.Size(126, 16)
        Me.woman01.TabIndex = 12
        Me.woman01.TabStop = True
        Me.woman01.Text = "女性1(声が少し高め)"
        Me.woman01.UseVisualStyleBackColor = True
        '
        'man02
        '
        Me.man02.AutoSize = True
        Me.man02.Location = New System.Drawing.Point(14, 100)
        Me.man02.Name = "man02"
        Me.man02.Size = New System.Drawing.Size(126, 16)
        Me.man02.TabIndex = 15
        Me.man02.TabStop = True
        Me.man02.Text = "男性2(声が少し高め)"
        Me.man02.UseVisualStyleBackColor = True
        '
        'man01
        '
        Me.man01.AutoSize = True
        Me.man01.Location = New System.Drawing.Point(14, 78)
        Me.man01.Name = "man01"
        Me.man01.Size = New System.Drawing.Size(126, 16)
        Me.man01.TabIndex = 14
        Me.man01.TabStop = True
        Me.man01.Text = "男性1(声が少し低め)"
        Me.man01.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.numVolume)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.numSpeed)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(470, 82)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "基本設定"
        '
        'numVolume
        '
        Me.numVolume.Location = New System.Drawing.Point(47, 18)
        Me.numVolume.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numVolume.Name = "numVolume"
        Me.numVolume.Size = New System.Drawing.Size(80, 19)
        Me.numVolume.TabIndex = 7
        Me.numVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numVolume.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "音量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(133, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(※最大値60)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "速度"
        '
        'numSpeed
        '
        Me.numSpeed.Location = New System.Drawing.Point(47, 52)
        Me.numSpeed.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numSpeed.Name = "numSpeed"
        Me.numSpeed.Size = New System.Drawing.Size(80, 19)
        Me.numSpeed.TabIndex = 10
        Me.numSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numSpeed.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(133, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "(※最大値300)"
        '
        'tabExport
        '
        Me.tabExport.Controls.Add(Me.txbLicense)
        Me.tabExport.Controls.Add(Me.btnExport)
        Me.tabExport.Controls.Add(Me.Label9)
        Me.tabExport.Location = New System.Drawing.Point(4, 22)
        Me.tabExport.Name = "tabExport"
        Me.tabExport.Padding = New System.Windows.Forms.Padding(3)
        Me.tabExport.Size = New System.Drawing.Size(495, 275)
        Me.tabExport.TabIndex = 5
        Me.tabExport.Text = "出力"
        Me.tabExport.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(8, 186)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(130, 29)
        Me.btnExport.TabIndex = 1
        Me.btnExport.Text = "出力"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(157, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "■設定ファイルの出力（準備中）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txbLicense
        '
        Me.txbLicense.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txbLicense.Location = New System.Drawing.Point(8, 31)
        Me.txbLicense.Multiline = True
        Me.txbLicense.Name = "txbLicense"
        Me.txbLicense.ReadOnly = True
        Me.txbLicense.Size = New System.Drawing.Size(484, 145)
        Me.txbLicense.TabIndex = 2
        Me.txbLicense.Text = resources.GetString("txbLicense.Text")
        '
        'formAdminSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 357)
        Me.Controls.Add(Me.tabMe)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formAdminSet"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "詳細設定"
        CType(Me.numFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMe.ResumeLayout(False)
        Me.tabBase.ResumeLayout(False)
        Me.tabBase.PerformLayout()
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabColor.ResumeLayout(False)
        Me.groupSample.ResumeLayout(False)
        Me.tabSoftalk.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExport.ResumeLayout(False)
        Me.tabExport.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numFontSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents tabMe As System.Windows.Forms.TabControl
    Friend WithEvents tabBase As System.Windows.Forms.TabPage
    Friend WithEvents tabColor As System.Windows.Forms.TabPage
    Friend WithEvents tabSoftalk As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents woman02 As System.Windows.Forms.RadioButton
    Friend WithEvents woman01 As System.Windows.Forms.RadioButton
    Friend WithEvents man02 As System.Windows.Forms.RadioButton
    Friend WithEvents man01 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents numVolume As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSample01 As System.Windows.Forms.Button
    Friend WithEvents checkMaximum As System.Windows.Forms.CheckBox
    Friend WithEvents checkTalkMemo As System.Windows.Forms.CheckBox
    Friend WithEvents txbMenu As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSampleMenu As System.Windows.Forms.Button
    Friend WithEvents btnSample02 As System.Windows.Forms.Button
    Friend WithEvents btnBColorMenu As System.Windows.Forms.Button
    Friend WithEvents btnFColorMenu As System.Windows.Forms.Button
    Friend WithEvents btnBColor02 As System.Windows.Forms.Button
    Friend WithEvents btnFColor02 As System.Windows.Forms.Button
    Friend WithEvents btnBColor01 As System.Windows.Forms.Button
    Friend WithEvents checkAutoReload As System.Windows.Forms.CheckBox
    Friend WithEvents checkAutoDel As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nudInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents groupSample As System.Windows.Forms.GroupBox
    Friend WithEvents btnFColor01 As System.Windows.Forms.Button
    Friend WithEvents btnTextSizeSample As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tabExport As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents txbLicense As System.Windows.Forms.TextBox
End Class
