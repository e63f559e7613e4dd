<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMemo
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
        Me.components = New System.ComponentModel.Container
        Me.btnTo5Down = New System.Windows.Forms.Button
        Me.btnToDown = New System.Windows.Forms.Button
        Me.btnTo5Up = New System.Windows.Forms.Button
        Me.btnToUp = New System.Windows.Forms.Button
        Me.containerMemo = New System.Windows.Forms.SplitContainer
        Me.lstMemo = New System.Windows.Forms.ListBox
        Me.tableMemo = New System.Windows.Forms.TableLayoutPanel
        Me.btnClose = New System.Windows.Forms.Button
        Me.TimerMemo = New System.Windows.Forms.Timer(Me.components)
        CType(Me.containerMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.containerMemo.Panel1.SuspendLayout()
        Me.containerMemo.Panel2.SuspendLayout()
        Me.containerMemo.SuspendLayout()
        Me.tableMemo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTo5Down
        '
        Me.btnTo5Down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTo5Down.FlatAppearance.BorderSize = 2
        Me.btnTo5Down.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnTo5Down.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnTo5Down.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTo5Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTo5Down.Location = New System.Drawing.Point(3, 231)
        Me.btnTo5Down.Name = "btnTo5Down"
        Me.btnTo5Down.Size = New System.Drawing.Size(116, 54)
        Me.btnTo5Down.TabIndex = 1
        Me.btnTo5Down.Text = "5行下"
        Me.btnTo5Down.UseVisualStyleBackColor = True
        '
        'btnToDown
        '
        Me.btnToDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToDown.FlatAppearance.BorderSize = 2
        Me.btnToDown.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnToDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnToDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToDown.Location = New System.Drawing.Point(3, 174)
        Me.btnToDown.Name = "btnToDown"
        Me.btnToDown.Size = New System.Drawing.Size(116, 51)
        Me.btnToDown.TabIndex = 2
        Me.btnToDown.Text = "1行下"
        Me.btnToDown.UseVisualStyleBackColor = True
        '
        'btnTo5Up
        '
        Me.btnTo5Up.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTo5Up.FlatAppearance.BorderSize = 2
        Me.btnTo5Up.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnTo5Up.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnTo5Up.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTo5Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTo5Up.Location = New System.Drawing.Point(3, 60)
        Me.btnTo5Up.Name = "btnTo5Up"
        Me.btnTo5Up.Size = New System.Drawing.Size(116, 51)
        Me.btnTo5Up.TabIndex = 3
        Me.btnTo5Up.Text = "5行上"
        Me.btnTo5Up.UseVisualStyleBackColor = True
        '
        'btnToUp
        '
        Me.btnToUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToUp.FlatAppearance.BorderSize = 2
        Me.btnToUp.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnToUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnToUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToUp.Location = New System.Drawing.Point(3, 117)
        Me.btnToUp.Name = "btnToUp"
        Me.btnToUp.Size = New System.Drawing.Size(116, 51)
        Me.btnToUp.TabIndex = 4
        Me.btnToUp.Text = "1行上"
        Me.btnToUp.UseVisualStyleBackColor = True
        '
        'containerMemo
        '
        Me.containerMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.containerMemo.Location = New System.Drawing.Point(0, 0)
        Me.containerMemo.Name = "containerMemo"
        '
        'containerMemo.Panel1
        '
        Me.containerMemo.Panel1.Controls.Add(Me.lstMemo)
        '
        'containerMemo.Panel2
        '
        Me.containerMemo.Panel2.Controls.Add(Me.tableMemo)
        Me.containerMemo.Size = New System.Drawing.Size(522, 288)
        Me.containerMemo.SplitterDistance = 396
        Me.containerMemo.TabIndex = 5
        '
        'lstMemo
        '
        Me.lstMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMemo.FormattingEnabled = True
        Me.lstMemo.ItemHeight = 12
        Me.lstMemo.Location = New System.Drawing.Point(0, 0)
        Me.lstMemo.Name = "lstMemo"
        Me.lstMemo.ScrollAlwaysVisible = True
        Me.lstMemo.Size = New System.Drawing.Size(396, 288)
        Me.lstMemo.TabIndex = 0
        '
        'tableMemo
        '
        Me.tableMemo.ColumnCount = 1
        Me.tableMemo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tableMemo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tableMemo.Controls.Add(Me.btnTo5Down, 0, 4)
        Me.tableMemo.Controls.Add(Me.btnClose, 0, 0)
        Me.tableMemo.Controls.Add(Me.btnTo5Up, 0, 1)
        Me.tableMemo.Controls.Add(Me.btnToDown, 0, 3)
        Me.tableMemo.Controls.Add(Me.btnToUp, 0, 2)
        Me.tableMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableMemo.Location = New System.Drawing.Point(0, 0)
        Me.tableMemo.Name = "tableMemo"
        Me.tableMemo.RowCount = 5
        Me.tableMemo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMemo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMemo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMemo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMemo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tableMemo.Size = New System.Drawing.Size(122, 288)
        Me.tableMemo.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnClose.FlatAppearance.BorderSize = 2
        Me.btnClose.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(3, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 51)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'TimerMemo
        '
        '
        'formMemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 288)
        Me.Controls.Add(Me.containerMemo)
        Me.MinimizeBox = False
        Me.Name = "formMemo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "今までの記録"
        Me.containerMemo.Panel1.ResumeLayout(False)
        Me.containerMemo.Panel2.ResumeLayout(False)
        CType(Me.containerMemo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.containerMemo.ResumeLayout(False)
        Me.tableMemo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTo5Down As System.Windows.Forms.Button
    Friend WithEvents btnToDown As System.Windows.Forms.Button
    Friend WithEvents btnTo5Up As System.Windows.Forms.Button
    Friend WithEvents btnToUp As System.Windows.Forms.Button
    Friend WithEvents containerMemo As System.Windows.Forms.SplitContainer
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstMemo As System.Windows.Forms.ListBox
    Friend WithEvents tableMemo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TimerMemo As System.Windows.Forms.Timer
End Class
