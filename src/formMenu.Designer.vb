<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMenu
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
        Me.tableMenu = New System.Windows.Forms.TableLayoutPanel
        Me.btnBackSpace = New System.Windows.Forms.Button
        Me.btnAllDel = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnUndo = New System.Windows.Forms.Button
        Me.btnMemo = New System.Windows.Forms.Button
        Me.btnOpenMemo = New System.Windows.Forms.Button
        Me.btnFontSize = New System.Windows.Forms.Button
        Me.timerMenu = New System.Windows.Forms.Timer(Me.components)
        Me.tableMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tableMenu
        '
        Me.tableMenu.ColumnCount = 1
        Me.tableMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tableMenu.Controls.Add(Me.btnBackSpace, 0, 0)
        Me.tableMenu.Controls.Add(Me.btnAllDel, 0, 1)
        Me.tableMenu.Controls.Add(Me.btnClose, 0, 2)
        Me.tableMenu.Controls.Add(Me.btnUndo, 0, 3)
        Me.tableMenu.Controls.Add(Me.btnMemo, 0, 4)
        Me.tableMenu.Controls.Add(Me.btnOpenMemo, 0, 5)
        Me.tableMenu.Controls.Add(Me.btnFontSize, 0, 6)
        Me.tableMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableMenu.Location = New System.Drawing.Point(0, 0)
        Me.tableMenu.Name = "tableMenu"
        Me.tableMenu.RowCount = 7
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.tableMenu.Size = New System.Drawing.Size(522, 406)
        Me.tableMenu.TabIndex = 0
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBackSpace.FlatAppearance.BorderSize = 2
        Me.btnBackSpace.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnBackSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackSpace.Location = New System.Drawing.Point(3, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.Size = New System.Drawing.Size(516, 52)
        Me.btnBackSpace.TabIndex = 0
        Me.btnBackSpace.Text = "1文字消す"
        Me.btnBackSpace.UseVisualStyleBackColor = False
        '
        'btnAllDel
        '
        Me.btnAllDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAllDel.FlatAppearance.BorderSize = 2
        Me.btnAllDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnAllDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllDel.Location = New System.Drawing.Point(3, 61)
        Me.btnAllDel.Name = "btnAllDel"
        Me.btnAllDel.Size = New System.Drawing.Size(516, 52)
        Me.btnAllDel.TabIndex = 1
        Me.btnAllDel.Text = "全部消す"
        Me.btnAllDel.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.FlatAppearance.BorderSize = 2
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(3, 119)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(516, 52)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnUndo
        '
        Me.btnUndo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUndo.FlatAppearance.BorderSize = 2
        Me.btnUndo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnUndo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUndo.Location = New System.Drawing.Point(3, 177)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(516, 52)
        Me.btnUndo.TabIndex = 3
        Me.btnUndo.Text = "元に戻す"
        Me.btnUndo.UseVisualStyleBackColor = False
        '
        'btnMemo
        '
        Me.btnMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMemo.FlatAppearance.BorderSize = 2
        Me.btnMemo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnMemo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemo.Location = New System.Drawing.Point(3, 235)
        Me.btnMemo.Name = "btnMemo"
        Me.btnMemo.Size = New System.Drawing.Size(516, 52)
        Me.btnMemo.TabIndex = 4
        Me.btnMemo.Text = "メモする"
        Me.btnMemo.UseVisualStyleBackColor = False
        '
        'btnOpenMemo
        '
        Me.btnOpenMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpenMemo.FlatAppearance.BorderSize = 2
        Me.btnOpenMemo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnOpenMemo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMemo.Location = New System.Drawing.Point(3, 293)
        Me.btnOpenMemo.Name = "btnOpenMemo"
        Me.btnOpenMemo.Size = New System.Drawing.Size(516, 52)
        Me.btnOpenMemo.TabIndex = 5
        Me.btnOpenMemo.Text = "今までの記録"
        Me.btnOpenMemo.UseVisualStyleBackColor = False
        '
        'btnFontSize
        '
        Me.btnFontSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFontSize.FlatAppearance.BorderSize = 2
        Me.btnFontSize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Pink
        Me.btnFontSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFontSize.Location = New System.Drawing.Point(3, 351)
        Me.btnFontSize.Name = "btnFontSize"
        Me.btnFontSize.Size = New System.Drawing.Size(516, 52)
        Me.btnFontSize.TabIndex = 6
        Me.btnFontSize.Text = "文字サイズ"
        Me.btnFontSize.UseVisualStyleBackColor = False
        '
        'timerMenu
        '
        '
        'formMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 406)
        Me.Controls.Add(Me.tableMenu)
        Me.MinimizeBox = False
        Me.Name = "formMenu"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "メニュー"
        Me.tableMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tableMenu As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnBackSpace As System.Windows.Forms.Button
    Friend WithEvents btnAllDel As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents btnMemo As System.Windows.Forms.Button
    Friend WithEvents btnOpenMemo As System.Windows.Forms.Button
    Friend WithEvents btnFontSize As System.Windows.Forms.Button
    Friend WithEvents timerMenu As System.Windows.Forms.Timer
End Class
