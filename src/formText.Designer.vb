<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formText))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.retu03 = New System.Windows.Forms.NumericUpDown()
        Me.gyou04 = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txb20 = New System.Windows.Forms.TextBox()
        Me.txb19 = New System.Windows.Forms.TextBox()
        Me.txb18 = New System.Windows.Forms.TextBox()
        Me.txb17 = New System.Windows.Forms.TextBox()
        Me.txb16 = New System.Windows.Forms.TextBox()
        Me.txb15 = New System.Windows.Forms.TextBox()
        Me.txb14 = New System.Windows.Forms.TextBox()
        Me.txb13 = New System.Windows.Forms.TextBox()
        Me.txb12 = New System.Windows.Forms.TextBox()
        Me.txb11 = New System.Windows.Forms.TextBox()
        Me.txb10 = New System.Windows.Forms.TextBox()
        Me.txb09 = New System.Windows.Forms.TextBox()
        Me.txb08 = New System.Windows.Forms.TextBox()
        Me.txb07 = New System.Windows.Forms.TextBox()
        Me.txb06 = New System.Windows.Forms.TextBox()
        Me.txb05 = New System.Windows.Forms.TextBox()
        Me.txb04 = New System.Windows.Forms.TextBox()
        Me.txb03 = New System.Windows.Forms.TextBox()
        Me.txb02 = New System.Windows.Forms.TextBox()
        Me.txb01 = New System.Windows.Forms.TextBox()
        Me.tableEdit = New System.Windows.Forms.TableLayoutPanel()
        Me.toolMenu = New System.Windows.Forms.ToolStrip()
        Me.toolbtnNew = New System.Windows.Forms.ToolStripButton()
        Me.toolbtnOpen = New System.Windows.Forms.ToolStripButton()
        Me.toolbtnSave = New System.Windows.Forms.ToolStripButton()
        Me.toolbtnOverWrite = New System.Windows.Forms.ToolStripButton()
        Me.menuInvisible = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuOverWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstMenuText = New System.Windows.Forms.ListBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.retu03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gyou04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tableEdit.SuspendLayout()
        Me.toolMenu.SuspendLayout()
        Me.menuInvisible.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Controls.Add(Me.retu03, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'retu03
        '
        Me.retu03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.retu03.Location = New System.Drawing.Point(102, 3)
        Me.retu03.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.retu03.Name = "retu03"
        Me.retu03.Size = New System.Drawing.Size(27, 19)
        Me.retu03.TabIndex = 3
        '
        'gyou04
        '
        Me.gyou04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gyou04.Location = New System.Drawing.Point(3, 231)
        Me.gyou04.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.gyou04.Name = "gyou04"
        Me.gyou04.Size = New System.Drawing.Size(87, 19)
        Me.gyou04.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(200, 100)
        Me.TabPage2.TabIndex = 0
        '
        'txb20
        '
        Me.txb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb20.Location = New System.Drawing.Point(359, 225)
        Me.txb20.Multiline = True
        Me.txb20.Name = "txb20"
        Me.txb20.Size = New System.Drawing.Size(85, 70)
        Me.txb20.TabIndex = 29
        Me.txb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb19
        '
        Me.txb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb19.Location = New System.Drawing.Point(270, 225)
        Me.txb19.Multiline = True
        Me.txb19.Name = "txb19"
        Me.txb19.Size = New System.Drawing.Size(83, 70)
        Me.txb19.TabIndex = 28
        Me.txb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb18
        '
        Me.txb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb18.Location = New System.Drawing.Point(181, 225)
        Me.txb18.Multiline = True
        Me.txb18.Name = "txb18"
        Me.txb18.Size = New System.Drawing.Size(83, 70)
        Me.txb18.TabIndex = 27
        Me.txb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb17
        '
        Me.txb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb17.Location = New System.Drawing.Point(92, 225)
        Me.txb17.Multiline = True
        Me.txb17.Name = "txb17"
        Me.txb17.Size = New System.Drawing.Size(83, 70)
        Me.txb17.TabIndex = 26
        Me.txb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb16
        '
        Me.txb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb16.Location = New System.Drawing.Point(3, 225)
        Me.txb16.Multiline = True
        Me.txb16.Name = "txb16"
        Me.txb16.Size = New System.Drawing.Size(83, 70)
        Me.txb16.TabIndex = 25
        Me.txb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb15
        '
        Me.txb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb15.Location = New System.Drawing.Point(359, 151)
        Me.txb15.Multiline = True
        Me.txb15.Name = "txb15"
        Me.txb15.Size = New System.Drawing.Size(85, 68)
        Me.txb15.TabIndex = 24
        Me.txb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb14
        '
        Me.txb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb14.Location = New System.Drawing.Point(270, 151)
        Me.txb14.Multiline = True
        Me.txb14.Name = "txb14"
        Me.txb14.Size = New System.Drawing.Size(83, 68)
        Me.txb14.TabIndex = 23
        Me.txb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb13
        '
        Me.txb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb13.Location = New System.Drawing.Point(181, 151)
        Me.txb13.Multiline = True
        Me.txb13.Name = "txb13"
        Me.txb13.Size = New System.Drawing.Size(83, 68)
        Me.txb13.TabIndex = 22
        Me.txb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb12
        '
        Me.txb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb12.Location = New System.Drawing.Point(92, 151)
        Me.txb12.Multiline = True
        Me.txb12.Name = "txb12"
        Me.txb12.Size = New System.Drawing.Size(83, 68)
        Me.txb12.TabIndex = 21
        Me.txb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb11
        '
        Me.txb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb11.Location = New System.Drawing.Point(3, 151)
        Me.txb11.Multiline = True
        Me.txb11.Name = "txb11"
        Me.txb11.Size = New System.Drawing.Size(83, 68)
        Me.txb11.TabIndex = 20
        Me.txb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb10
        '
        Me.txb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb10.Location = New System.Drawing.Point(359, 77)
        Me.txb10.Multiline = True
        Me.txb10.Name = "txb10"
        Me.txb10.Size = New System.Drawing.Size(85, 68)
        Me.txb10.TabIndex = 19
        Me.txb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb09
        '
        Me.txb09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb09.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb09.Location = New System.Drawing.Point(270, 77)
        Me.txb09.Multiline = True
        Me.txb09.Name = "txb09"
        Me.txb09.Size = New System.Drawing.Size(83, 68)
        Me.txb09.TabIndex = 18
        Me.txb09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb08
        '
        Me.txb08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb08.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb08.Location = New System.Drawing.Point(181, 77)
        Me.txb08.Multiline = True
        Me.txb08.Name = "txb08"
        Me.txb08.Size = New System.Drawing.Size(83, 68)
        Me.txb08.TabIndex = 17
        Me.txb08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb07
        '
        Me.txb07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb07.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb07.Location = New System.Drawing.Point(92, 77)
        Me.txb07.Multiline = True
        Me.txb07.Name = "txb07"
        Me.txb07.Size = New System.Drawing.Size(83, 68)
        Me.txb07.TabIndex = 16
        Me.txb07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb06
        '
        Me.txb06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb06.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb06.Location = New System.Drawing.Point(3, 77)
        Me.txb06.Multiline = True
        Me.txb06.Name = "txb06"
        Me.txb06.Size = New System.Drawing.Size(83, 68)
        Me.txb06.TabIndex = 15
        Me.txb06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb05
        '
        Me.txb05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb05.Location = New System.Drawing.Point(359, 3)
        Me.txb05.Multiline = True
        Me.txb05.Name = "txb05"
        Me.txb05.Size = New System.Drawing.Size(85, 68)
        Me.txb05.TabIndex = 14
        Me.txb05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb04
        '
        Me.txb04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb04.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb04.Location = New System.Drawing.Point(270, 3)
        Me.txb04.Multiline = True
        Me.txb04.Name = "txb04"
        Me.txb04.Size = New System.Drawing.Size(83, 68)
        Me.txb04.TabIndex = 13
        Me.txb04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb03
        '
        Me.txb03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb03.Location = New System.Drawing.Point(181, 3)
        Me.txb03.Multiline = True
        Me.txb03.Name = "txb03"
        Me.txb03.Size = New System.Drawing.Size(83, 68)
        Me.txb03.TabIndex = 12
        Me.txb03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb02
        '
        Me.txb02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb02.Location = New System.Drawing.Point(92, 3)
        Me.txb02.Multiline = True
        Me.txb02.Name = "txb02"
        Me.txb02.Size = New System.Drawing.Size(83, 68)
        Me.txb02.TabIndex = 11
        Me.txb02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txb01
        '
        Me.txb01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txb01.Location = New System.Drawing.Point(3, 3)
        Me.txb01.Multiline = True
        Me.txb01.Name = "txb01"
        Me.txb01.Size = New System.Drawing.Size(83, 68)
        Me.txb01.TabIndex = 10
        Me.txb01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tableEdit
        '
        Me.tableEdit.ColumnCount = 5
        Me.tableEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableEdit.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableEdit.Controls.Add(Me.txb01, 0, 0)
        Me.tableEdit.Controls.Add(Me.txb02, 1, 0)
        Me.tableEdit.Controls.Add(Me.txb03, 2, 0)
        Me.tableEdit.Controls.Add(Me.txb04, 3, 0)
        Me.tableEdit.Controls.Add(Me.txb05, 4, 0)
        Me.tableEdit.Controls.Add(Me.txb06, 0, 1)
        Me.tableEdit.Controls.Add(Me.txb07, 1, 1)
        Me.tableEdit.Controls.Add(Me.txb08, 2, 1)
        Me.tableEdit.Controls.Add(Me.txb09, 3, 1)
        Me.tableEdit.Controls.Add(Me.txb10, 4, 1)
        Me.tableEdit.Controls.Add(Me.txb11, 0, 2)
        Me.tableEdit.Controls.Add(Me.txb12, 1, 2)
        Me.tableEdit.Controls.Add(Me.txb13, 2, 2)
        Me.tableEdit.Controls.Add(Me.txb14, 3, 2)
        Me.tableEdit.Controls.Add(Me.txb15, 4, 2)
        Me.tableEdit.Controls.Add(Me.txb16, 0, 3)
        Me.tableEdit.Controls.Add(Me.txb17, 1, 3)
        Me.tableEdit.Controls.Add(Me.txb18, 2, 3)
        Me.tableEdit.Controls.Add(Me.txb19, 3, 3)
        Me.tableEdit.Controls.Add(Me.txb20, 4, 3)
        Me.tableEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableEdit.Location = New System.Drawing.Point(0, 0)
        Me.tableEdit.Name = "tableEdit"
        Me.tableEdit.RowCount = 4
        Me.tableEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableEdit.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableEdit.Size = New System.Drawing.Size(447, 298)
        Me.tableEdit.TabIndex = 1
        '
        'toolMenu
        '
        Me.toolMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolbtnNew, Me.toolbtnOpen, Me.toolbtnSave, Me.toolbtnOverWrite})
        Me.toolMenu.Location = New System.Drawing.Point(0, 0)
        Me.toolMenu.Name = "toolMenu"
        Me.toolMenu.Size = New System.Drawing.Size(551, 25)
        Me.toolMenu.TabIndex = 2
        Me.toolMenu.Text = "ToolStrip1"
        '
        'toolbtnNew
        '
        Me.toolbtnNew.Image = CType(resources.GetObject("toolbtnNew.Image"), System.Drawing.Image)
        Me.toolbtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbtnNew.Name = "toolbtnNew"
        Me.toolbtnNew.Size = New System.Drawing.Size(73, 22)
        Me.toolbtnNew.Text = "新規作成"
        '
        'toolbtnOpen
        '
        Me.toolbtnOpen.Image = CType(resources.GetObject("toolbtnOpen.Image"), System.Drawing.Image)
        Me.toolbtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbtnOpen.Name = "toolbtnOpen"
        Me.toolbtnOpen.Size = New System.Drawing.Size(86, 22)
        Me.toolbtnOpen.Text = "ファイルを開く"
        '
        'toolbtnSave
        '
        Me.toolbtnSave.Image = CType(resources.GetObject("toolbtnSave.Image"), System.Drawing.Image)
        Me.toolbtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbtnSave.Name = "toolbtnSave"
        Me.toolbtnSave.Size = New System.Drawing.Size(110, 22)
        Me.toolbtnSave.Text = "名前をつけて保存"
        '
        'toolbtnOverWrite
        '
        Me.toolbtnOverWrite.Image = CType(resources.GetObject("toolbtnOverWrite.Image"), System.Drawing.Image)
        Me.toolbtnOverWrite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbtnOverWrite.Name = "toolbtnOverWrite"
        Me.toolbtnOverWrite.Size = New System.Drawing.Size(82, 22)
        Me.toolbtnOverWrite.Text = "上書き保存"
        '
        'menuInvisible
        '
        Me.menuInvisible.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem})
        Me.menuInvisible.Location = New System.Drawing.Point(0, 0)
        Me.menuInvisible.Name = "menuInvisible"
        Me.menuInvisible.Size = New System.Drawing.Size(551, 24)
        Me.menuInvisible.TabIndex = 3
        Me.menuInvisible.Text = "MenuStrip1"
        Me.menuInvisible.Visible = False
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuNew, Me.menuOpen, Me.menuSave, Me.menuOverWrite})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        'menuNew
        '
        Me.menuNew.Name = "menuNew"
        Me.menuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.menuNew.Size = New System.Drawing.Size(169, 22)
        Me.menuNew.Text = "新規作成"
        '
        'menuOpen
        '
        Me.menuOpen.Name = "menuOpen"
        Me.menuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.menuOpen.Size = New System.Drawing.Size(169, 22)
        Me.menuOpen.Text = "ファイルを開く"
        '
        'menuSave
        '
        Me.menuSave.Name = "menuSave"
        Me.menuSave.Size = New System.Drawing.Size(169, 22)
        Me.menuSave.Text = "名前をつけて保存"
        '
        'menuOverWrite
        '
        Me.menuOverWrite.Name = "menuOverWrite"
        Me.menuOverWrite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.menuOverWrite.Size = New System.Drawing.Size(169, 22)
        Me.menuOverWrite.Text = "上書き保存"
        '
        'lstMenuText
        '
        Me.lstMenuText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMenuText.FormattingEnabled = True
        Me.lstMenuText.ItemHeight = 12
        Me.lstMenuText.Location = New System.Drawing.Point(0, 0)
        Me.lstMenuText.Name = "lstMenuText"
        Me.lstMenuText.Size = New System.Drawing.Size(100, 292)
        Me.lstMenuText.TabIndex = 4
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lstMenuText)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.tableEdit)
        Me.SplitContainer1.Size = New System.Drawing.Size(551, 298)
        Me.SplitContainer1.SplitterDistance = 100
        Me.SplitContainer1.TabIndex = 5
        '
        'formText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 323)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.toolMenu)
        Me.Controls.Add(Me.menuInvisible)
        Me.MainMenuStrip = Me.menuInvisible
        Me.Name = "formText"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "ボタンの編集"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.retu03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gyou04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tableEdit.ResumeLayout(False)
        Me.tableEdit.PerformLayout()
        Me.toolMenu.ResumeLayout(False)
        Me.toolMenu.PerformLayout()
        Me.menuInvisible.ResumeLayout(False)
        Me.menuInvisible.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents retu03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gyou04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txb20 As System.Windows.Forms.TextBox
    Friend WithEvents txb19 As System.Windows.Forms.TextBox
    Friend WithEvents txb18 As System.Windows.Forms.TextBox
    Friend WithEvents txb17 As System.Windows.Forms.TextBox
    Friend WithEvents txb16 As System.Windows.Forms.TextBox
    Friend WithEvents txb15 As System.Windows.Forms.TextBox
    Friend WithEvents txb14 As System.Windows.Forms.TextBox
    Friend WithEvents txb13 As System.Windows.Forms.TextBox
    Friend WithEvents txb12 As System.Windows.Forms.TextBox
    Friend WithEvents txb11 As System.Windows.Forms.TextBox
    Friend WithEvents txb10 As System.Windows.Forms.TextBox
    Friend WithEvents txb09 As System.Windows.Forms.TextBox
    Friend WithEvents txb08 As System.Windows.Forms.TextBox
    Friend WithEvents txb07 As System.Windows.Forms.TextBox
    Friend WithEvents txb06 As System.Windows.Forms.TextBox
    Friend WithEvents txb05 As System.Windows.Forms.TextBox
    Friend WithEvents txb04 As System.Windows.Forms.TextBox
    Friend WithEvents txb03 As System.Windows.Forms.TextBox
    Friend WithEvents txb02 As System.Windows.Forms.TextBox
    Friend WithEvents txb01 As System.Windows.Forms.TextBox
    Friend WithEvents tableEdit As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents toolMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents toolbtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbtnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbtnOverWrite As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuInvisible As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOverWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstMenuText As System.Windows.Forms.ListBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
End Class
