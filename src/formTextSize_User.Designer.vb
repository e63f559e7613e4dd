<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formTextSize_User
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
        Me.btnSmall = New System.Windows.Forms.Button()
        Me.btnMiddle = New System.Windows.Forms.Button()
        Me.tableTestSize = New System.Windows.Forms.TableLayoutPanel()
        Me.btnLarge = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.tableTestSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSmall
        '
        Me.btnSmall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSmall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSmall.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSmall.Location = New System.Drawing.Point(3, 3)
        Me.btnSmall.Name = "btnSmall"
        Me.btnSmall.Size = New System.Drawing.Size(213, 135)
        Me.btnSmall.TabIndex = 0
        Me.btnSmall.Text = "文字サイズ：小"
        Me.btnSmall.UseVisualStyleBackColor = True
        '
        'btnMiddle
        '
        Me.btnMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMiddle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMiddle.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMiddle.Location = New System.Drawing.Point(3, 144)
        Me.btnMiddle.Name = "btnMiddle"
        Me.btnMiddle.Size = New System.Drawing.Size(213, 136)
        Me.btnMiddle.TabIndex = 1
        Me.btnMiddle.Text = "文字サイズ：中"
        Me.btnMiddle.UseVisualStyleBackColor = True
        '
        'tableTestSize
        '
        Me.tableTestSize.ColumnCount = 2
        Me.tableTestSize.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableTestSize.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tableTestSize.Controls.Add(Me.btnLarge, 1, 1)
        Me.tableTestSize.Controls.Add(Me.btnBack, 1, 0)
        Me.tableTestSize.Controls.Add(Me.btnSmall, 0, 0)
        Me.tableTestSize.Controls.Add(Me.btnMiddle, 0, 1)
        Me.tableTestSize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableTestSize.Location = New System.Drawing.Point(0, 0)
        Me.tableTestSize.Name = "tableTestSize"
        Me.tableTestSize.RowCount = 2
        Me.tableTestSize.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableTestSize.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tableTestSize.Size = New System.Drawing.Size(439, 283)
        Me.tableTestSize.TabIndex = 3
        '
        'btnLarge
        '
        Me.btnLarge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLarge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLarge.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLarge.Location = New System.Drawing.Point(222, 144)
        Me.btnLarge.Name = "btnLarge"
        Me.btnLarge.Size = New System.Drawing.Size(214, 136)
        Me.btnLarge.TabIndex = 5
        Me.btnLarge.Text = "文字サイズ：大"
        Me.btnLarge.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(222, 3)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(214, 135)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "閉じる"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'formTextSize_User
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(439, 283)
        Me.Controls.Add(Me.tableTestSize)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formTextSize_User"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "文字サイズ設定"
        Me.tableTestSize.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSmall As System.Windows.Forms.Button
    Friend WithEvents btnMiddle As System.Windows.Forms.Button
    Friend WithEvents tableTestSize As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnLarge As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button

End Class
