<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formMain))
        Me.containerMain = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.txbMain = New System.Windows.Forms.TextBox()
        Me.btnMenu = New System.Windows.Forms.Button()
        Me.tableMain = New System.Windows.Forms.TableLayoutPanel()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button09 = New System.Windows.Forms.Button()
        Me.Button08 = New System.Windows.Forms.Button()
        Me.Button07 = New System.Windows.Forms.Button()
        Me.Button06 = New System.Windows.Forms.Button()
        Me.Button05 = New System.Windows.Forms.Button()
        Me.Button04 = New System.Windows.Forms.Button()
        Me.Button03 = New System.Windows.Forms.Button()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.openDialog = New System.Windows.Forms.OpenFileDialog()
        Me.iconTask = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.menuAdmin = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuformTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuUserOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuUserSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuButtonOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFileEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.colorDialog = New System.Windows.Forms.ColorDialog()
        Me.toolHint = New System.Windows.Forms.ToolTip(Me.components)
        Me.timerMain = New System.Windows.Forms.Timer(Me.components)
        Me.backSoftalk = New System.ComponentModel.BackgroundWorker()
        CType(Me.containerMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.containerMain.Panel1.SuspendLayout()
        Me.containerMain.Panel2.SuspendLayout()
        Me.containerMain.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tableMain.SuspendLayout()
        Me.menuAdmin.SuspendLayout()
        Me.SuspendLayout()
        '
        'containerMain
        '
        Me.containerMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.containerMain.Location = New System.Drawing.Point(0, 0)
        Me.containerMain.Name = "containerMain"
        Me.containerMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'containerMain.Panel1
        '
        Me.containerMain.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'containerMain.Panel2
        '
        Me.containerMain.Panel2.Controls.Add(Me.tableMain)
        Me.containerMain.Size = New System.Drawing.Size(537, 375)
        Me.containerMain.SplitterDistance = 41
        Me.containerMain.TabIndex = 0
        Me.containerMain.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnBack, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txbMain, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnMenu, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(537, 41)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'btnBack
        '
        Me.btnBack.AutoEllipsis = True
        Me.btnBack.BackColor = System.Drawing.Color.Pink
        Me.btnBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBack.FlatAppearance.BorderSize = 4
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(432, 3)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(102, 35)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "戻る"
        Me.toolHint.SetToolTip(Me.btnBack, "最初の選択肢に戻ります" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(右クリックで現在の画面に固定できます)")
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'txbMain
        '
        Me.txbMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txbMain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txbMain.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txbMain.Location = New System.Drawing.Point(110, 3)
        Me.txbMain.Multiline = True
        Me.txbMain.Name = "txbMain"
        Me.txbMain.Size = New System.Drawing.Size(316, 35)
        Me.txbMain.TabIndex = 4
        Me.txbMain.TabStop = False
        Me.txbMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.toolHint.SetToolTip(Me.txbMain, "クリックすると音声出力をします")
        '
        'btnMenu
        '
        Me.btnMenu.AutoEllipsis = True
        Me.btnMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMenu.FlatAppearance.BorderSize = 2
        Me.btnMenu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMenu.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(3, 3)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(101, 35)
        Me.btnMenu.TabIndex = 0
        Me.btnMenu.Text = "どうする？"
        Me.toolHint.SetToolTip(Me.btnMenu, "メニューが開きます")
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'tableMain
        '
        Me.tableMain.ColumnCount = 5
        Me.tableMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMain.Controls.Add(Me.Button20, 4, 3)
        Me.tableMain.Controls.Add(Me.Button19, 3, 3)
        Me.tableMain.Controls.Add(Me.Button18, 2, 3)
        Me.tableMain.Controls.Add(Me.Button17, 1, 3)
        Me.tableMain.Controls.Add(Me.Button16, 0, 3)
        Me.tableMain.Controls.Add(Me.Button15, 4, 2)
        Me.tableMain.Controls.Add(Me.Button14, 3, 2)
        Me.tableMain.Controls.Add(Me.Button13, 2, 2)
        Me.tableMain.Controls.Add(Me.Button12, 1, 2)
        Me.tableMain.Controls.Add(Me.Button11, 0, 2)
        Me.tableMain.Controls.Add(Me.Button10, 4, 1)
        Me.tableMain.Controls.Add(Me.Button09, 3, 1)
        Me.tableMain.Controls.Add(Me.Button08, 2, 1)
        Me.tableMain.Controls.Add(Me.Button07, 1, 1)
        Me.tableMain.Controls.Add(Me.Button06, 0, 1)
        Me.tableMain.Controls.Add(Me.Button05, 4, 0)
        Me.tableMain.Controls.Add(Me.Button04, 3, 0)
        Me.tableMain.Controls.Add(Me.Button03, 2, 0)
        Me.tableMain.Controls.Add(Me.Button02, 1, 0)
        Me.tableMain.Controls.Add(Me.Button01, 0, 0)
        Me.tableMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableMain.Location = New System.Drawing.Point(0, 0)
        Me.tableMain.Margin = New System.Windows.Forms.Padding(5)
        Me.tableMain.Name = "tableMain"
        Me.tableMain.RowCount = 4
        Me.tableMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableMain.Size = New System.Drawing.Size(537, 330)
        Me.tableMain.TabIndex = 1
        '
        'Button20
        '
        Me.Button20.AutoEllipsis = True
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button20.FlatAppearance.BorderSize = 2
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(431, 249)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(103, 78)
        Me.Button20.TabIndex = 19
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.AutoEllipsis = True
        Me.Button19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button19.FlatAppearance.BorderSize = 2
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(324, 249)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(101, 78)
        Me.Button19.TabIndex = 18
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.AutoEllipsis = True
        Me.Button18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button18.FlatAppearance.BorderSize = 2
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(217, 249)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(101, 78)
        Me.Button18.TabIndex = 17
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.AutoEllipsis = True
        Me.Button17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button17.FlatAppearance.BorderSize = 2
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(110, 249)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(101, 78)
        Me.Button17.TabIndex = 16
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.AutoEllipsis = True
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button16.FlatAppearance.BorderSize = 2
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(3, 249)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(101, 78)
        Me.Button16.TabIndex = 15
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.AutoEllipsis = True
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button15.FlatAppearance.BorderSize = 2
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(431, 167)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(103, 76)
        Me.Button15.TabIndex = 14
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.AutoEllipsis = True
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button14.FlatAppearance.BorderSize = 2
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(324, 167)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(101, 76)
        Me.Button14.TabIndex = 13
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.AutoEllipsis = True
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button13.FlatAppearance.BorderSize = 2
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(217, 167)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(101, 76)
        Me.Button13.TabIndex = 12
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.AutoEllipsis = True
        Me.Button12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button12.FlatAppearance.BorderSize = 2
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(110, 167)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(101, 76)
        Me.Button12.TabIndex = 11
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.AutoEllipsis = True
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button11.FlatAppearance.BorderSize = 2
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(3, 167)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(101, 76)
        Me.Button11.TabIndex = 10
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoEllipsis = True
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button10.FlatAppearance.BorderSize = 2
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(431, 85)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(103, 76)
        Me.Button10.TabIndex = 9
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button09
        '
        Me.Button09.AutoEllipsis = True
        Me.Button09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button09.FlatAppearance.BorderSize = 2
        Me.Button09.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button09.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button09.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button09.Location = New System.Drawing.Point(324, 85)
        Me.Button09.Name = "Button09"
        Me.Button09.Size = New System.Drawing.Size(101, 76)
        Me.Button09.TabIndex = 8
        Me.Button09.UseVisualStyleBackColor = True
        '
        'Button08
        '
        Me.Button08.AutoEllipsis = True
        Me.Button08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button08.FlatAppearance.BorderSize = 2
        Me.Button08.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button08.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button08.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button08.Location = New System.Drawing.Point(217, 85)
        Me.Button08.Name = "Button08"
        Me.Button08.Size = New System.Drawing.Size(101, 76)
        Me.Button08.TabIndex = 7
        Me.Button08.UseVisualStyleBackColor = True
        '
        'Button07
        '
        Me.Button07.AutoEllipsis = True
        Me.Button07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button07.FlatAppearance.BorderSize = 2
        Me.Button07.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button07.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button07.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button07.Location = New System.Drawing.Point(110, 85)
        Me.Button07.Name = "Button07"
        Me.Button07.Size = New System.Drawing.Size(101, 76)
        Me.Button07.TabIndex = 6
        Me.Button07.UseVisualStyleBackColor = True
        '
        'Button06
        '
        Me.Button06.AutoEllipsis = True
        Me.Button06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button06.FlatAppearance.BorderSize = 2
        Me.Button06.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button06.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button06.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button06.Location = New System.Drawing.Point(3, 85)
        Me.Button06.Name = "Button06"
        Me.Button06.Size = New System.Drawing.Size(101, 76)
        Me.Button06.TabIndex = 5
        Me.Button06.UseVisualStyleBackColor = True
        '
        'Button05
        '
        Me.Button05.AutoEllipsis = True
        Me.Button05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button05.FlatAppearance.BorderSize = 2
        Me.Button05.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button05.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button05.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button05.Location = New System.Drawing.Point(431, 3)
        Me.Button05.Name = "Button05"
        Me.Button05.Size = New System.Drawing.Size(103, 76)
        Me.Button05.TabIndex = 4
        Me.Button05.UseVisualStyleBackColor = True
        '
        'Button04
        '
        Me.Button04.AutoEllipsis = True
        Me.Button04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button04.FlatAppearance.BorderSize = 2
        Me.Button04.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button04.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button04.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button04.Location = New System.Drawing.Point(324, 3)
        Me.Button04.Name = "Button04"
        Me.Button04.Size = New System.Drawing.Size(101, 76)
        Me.Button04.TabIndex = 3
        Me.Button04.UseVisualStyleBackColor = True
        '
        'Button03
        '
        Me.Button03.AutoEllipsis = True
        Me.Button03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button03.FlatAppearance.BorderSize = 2
        Me.Button03.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button03.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button03.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button03.Location = New System.Drawing.Point(217, 3)
        Me.Button03.Name = "Button03"
        Me.Button03.Size = New System.Drawing.Size(101, 76)
        Me.Button03.TabIndex = 2
        Me.Button03.UseVisualStyleBackColor = True
        '
        'Button02
        '
        Me.Button02.AutoEllipsis = True
        Me.Button02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button02.FlatAppearance.BorderSize = 2
        Me.Button02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button02.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button02.Location = New System.Drawing.Point(110, 3)
        Me.Button02.Name = "Button02"
        Me.Button02.Size = New System.Drawing.Size(101, 76)
        Me.Button02.TabIndex = 1
        Me.Button02.UseVisualStyleBackColor = True
        '
        'Button01
        '
        Me.Button01.AutoEllipsis = True
        Me.Button01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button01.FlatAppearance.BorderSize = 2
        Me.Button01.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.Button01.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button01.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button01.Location = New System.Drawing.Point(3, 3)
        Me.Button01.Name = "Button01"
        Me.Button01.Size = New System.Drawing.Size(101, 76)
        Me.Button01.TabIndex = 0
        Me.Button01.UseVisualStyleBackColor = True
        '
        'openDialog
        '
        Me.openDialog.Filter = "CSVファイル(*.csv)|*.csv"
        Me.openDialog.InitialDirectory = "apppath&""data"""
        '
        'iconTask
        '
        Me.iconTask.ContextMenuStrip = Me.menuAdmin
        Me.iconTask.Icon = CType(resources.GetObject("iconTask.Icon"), System.Drawing.Icon)
        Me.iconTask.Text = "デジタルコミュニケーションボード"
        Me.iconTask.Visible = True
        '
        'menuAdmin
        '
        Me.menuAdmin.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuformTop, Me.ToolStripSeparator3, Me.menuUserOpen, Me.menuUserSave, Me.ToolStripSeparator2, Me.menuButtonOpen, Me.menuFileEdit, Me.menuSetting, Me.ToolStripSeparator1, Me.menuExit})
        Me.menuAdmin.Name = "menuAdmin"
        Me.menuAdmin.Size = New System.Drawing.Size(188, 176)
        '
        'menuformTop
        '
        Me.menuformTop.Name = "menuformTop"
        Me.menuformTop.Size = New System.Drawing.Size(187, 22)
        Me.menuformTop.Text = "最前面に固定"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(184, 6)
        '
        'menuUserOpen
        '
        Me.menuUserOpen.Name = "menuUserOpen"
        Me.menuUserOpen.Size = New System.Drawing.Size(187, 22)
        Me.menuUserOpen.Text = "ユーザーファイルを開く(&O)"
        '
        'menuUserSave
        '
        Me.menuUserSave.Name = "menuUserSave"
        Me.menuUserSave.Size = New System.Drawing.Size(187, 22)
        Me.menuUserSave.Text = "ユーザファイルの保存(&S)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(184, 6)
        '
        'menuButtonOpen
        '
        Me.menuButtonOpen.Name = "menuButtonOpen"
        Me.menuButtonOpen.Size = New System.Drawing.Size(187, 22)
        Me.menuButtonOpen.Text = "ボタンデータを開く(&B)"
        '
        'menuFileEdit
        '
        Me.menuFileEdit.Name = "menuFileEdit"
        Me.menuFileEdit.Size = New System.Drawing.Size(187, 22)
        Me.menuFileEdit.Text = "ボタンデータの編集(&E)"
        '
        'menuSetting
        '
        Me.menuSetting.Name = "menuSetting"
        Me.menuSetting.Size = New System.Drawing.Size(187, 22)
        Me.menuSetting.Text = "詳細設定"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(184, 6)
        '
        'menuExit
        '
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Size = New System.Drawing.Size(187, 22)
        Me.menuExit.Text = "終了(&X)"
        '
        'saveDialog
        '
        Me.saveDialog.DefaultExt = "csv"
        Me.saveDialog.Filter = "CSVファイル(*.csv)|*.csv"
        Me.saveDialog.InitialDirectory = "apppath&""data"""
        '
        'toolHint
        '
        Me.toolHint.UseAnimation = False
        Me.toolHint.UseFading = False
        '
        'timerMain
        '
        Me.timerMain.Interval = 500
        '
        'backSoftalk
        '
        '
        'formMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(537, 375)
        Me.Controls.Add(Me.containerMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "formMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "でじもじ　type-CSV ver1.15"
        Me.containerMain.Panel1.ResumeLayout(False)
        Me.containerMain.Panel2.ResumeLayout(False)
        CType(Me.containerMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.containerMain.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.tableMain.ResumeLayout(False)
        Me.menuAdmin.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents containerMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tableMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button01 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button09 As System.Windows.Forms.Button
    Friend WithEvents Button08 As System.Windows.Forms.Button
    Friend WithEvents Button07 As System.Windows.Forms.Button
    Friend WithEvents Button06 As System.Windows.Forms.Button
    Friend WithEvents Button05 As System.Windows.Forms.Button
    Friend WithEvents Button04 As System.Windows.Forms.Button
    Friend WithEvents Button03 As System.Windows.Forms.Button
    Friend WithEvents Button02 As System.Windows.Forms.Button
    Friend WithEvents openDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents iconTask As System.Windows.Forms.NotifyIcon
    Friend WithEvents menuAdmin As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuUserOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents txbMain As System.Windows.Forms.TextBox
    Friend WithEvents saveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents menuFileEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents colorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents menuButtonOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuUserSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolHint As System.Windows.Forms.ToolTip
    Friend WithEvents menuformTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timerMain As System.Windows.Forms.Timer
    Friend WithEvents backSoftalk As System.ComponentModel.BackgroundWorker
End Class
