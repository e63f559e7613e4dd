<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
 Partial Class formTextSize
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
        Me.btnLarge = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnSmall
        '
        Me.btnSmall.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSmall.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSmall.Location = New System.Drawing.Point(12, 12)
        Me.btnSmall.Name = "btnSmall"
        Me.btnSmall.Size = New System.Drawing.Size(415, 80)
        Me.btnSmall.TabIndex = 0
        Me.btnSmall.Text = "文字サイズ：小"
        Me.btnSmall.UseVisualStyleBackColor = True
        '
        'btnMiddle
        '
        Me.btnMiddle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMiddle.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMiddle.Location = New System.Drawing.Point(12, 98)
        Me.btnMiddle.Name = "btnMiddle"
        Me.btnMiddle.Size = New System.Drawing.Size(415, 80)
        Me.btnMiddle.TabIndex = 1
        Me.btnMiddle.Text = "文字サイズ：中"
        Me.btnMiddle.UseVisualStyleBackColor = True
        '
        'btnLarge
        '
        Me.btnLarge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLarge.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLarge.Location = New System.Drawing.Point(12, 184)
        Me.btnLarge.Name = "btnLarge"
        Me.btnLarge.Size = New System.Drawing.Size(415, 80)
        Me.btnLarge.TabIndex = 2
        Me.btnLarge.Text = "文字サイズ：大"
        Me.btnLarge.UseVisualStyleBackColor = True
        '
        'formTextSize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 283)
        Me.Controls.Add(Me.btnLarge)
        Me.Controls.Add(Me.btnMiddle)
        Me.Controls.Add(Me.btnSmall)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formTextSize"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "文字サイズ設定"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSmall As System.Windows.Forms.Button
    Friend WithEvents btnMiddle As System.Windows.Forms.Button
    Friend WithEvents btnLarge As System.Windows.Forms.Button
End Class
