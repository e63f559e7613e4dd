<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formTextSize_Admin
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btn40 = New System.Windows.Forms.Button()
        Me.btn35 = New System.Windows.Forms.Button()
        Me.btn30 = New System.Windows.Forms.Button()
        Me.btn10 = New System.Windows.Forms.Button()
        Me.btn15 = New System.Windows.Forms.Button()
        Me.btn20 = New System.Windows.Forms.Button()
        Me.btn25 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnClose, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btn40, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btn35, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn30, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn10, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn15, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn20, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btn25, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(392, 273)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(199, 207)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(190, 63)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btn40
        '
        Me.btn40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn40.Font = New System.Drawing.Font("MS UI Gothic", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn40.Location = New System.Drawing.Point(199, 139)
        Me.btn40.Name = "btn40"
        Me.btn40.Size = New System.Drawing.Size(190, 62)
        Me.btn40.TabIndex = 6
        Me.btn40.Text = "40"
        Me.btn40.UseVisualStyleBackColor = True
        '
        'btn35
        '
        Me.btn35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn35.Font = New System.Drawing.Font("MS UI Gothic", 35.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn35.Location = New System.Drawing.Point(199, 71)
        Me.btn35.Name = "btn35"
        Me.btn35.Size = New System.Drawing.Size(190, 62)
        Me.btn35.TabIndex = 5
        Me.btn35.Text = "35"
        Me.btn35.UseVisualStyleBackColor = True
        '
        'btn30
        '
        Me.btn30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn30.Font = New System.Drawing.Font("MS UI Gothic", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn30.Location = New System.Drawing.Point(199, 3)
        Me.btn30.Name = "btn30"
        Me.btn30.Size = New System.Drawing.Size(190, 62)
        Me.btn30.TabIndex = 4
        Me.btn30.Text = "30"
        Me.btn30.UseVisualStyleBackColor = True
        '
        'btn10
        '
        Me.btn10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn10.Location = New System.Drawing.Point(3, 3)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(190, 62)
        Me.btn10.TabIndex = 0
        Me.btn10.Text = "10"
        Me.btn10.UseVisualStyleBackColor = True
        '
        'btn15
        '
        Me.btn15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn15.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn15.Location = New System.Drawing.Point(3, 71)
        Me.btn15.Name = "btn15"
        Me.btn15.Size = New System.Drawing.Size(190, 62)
        Me.btn15.TabIndex = 1
        Me.btn15.Text = "15"
        Me.btn15.UseVisualStyleBackColor = True
        '
        'btn20
        '
        Me.btn20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn20.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn20.Location = New System.Drawing.Point(3, 139)
        Me.btn20.Name = "btn20"
        Me.btn20.Size = New System.Drawing.Size(190, 62)
        Me.btn20.TabIndex = 2
        Me.btn20.Text = "20"
        Me.btn20.UseVisualStyleBackColor = True
        '
        'btn25
        '
        Me.btn25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn25.Font = New System.Drawing.Font("MS UI Gothic", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn25.Location = New System.Drawing.Point(3, 207)
        Me.btn25.Name = "btn25"
        Me.btn25.Size = New System.Drawing.Size(190, 63)
        Me.btn25.TabIndex = 3
        Me.btn25.Text = "25"
        Me.btn25.UseVisualStyleBackColor = True
        '
        'formTextSize_Admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 273)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimizeBox = False
        Me.Name = "formTextSize_Admin"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "フォントサイズ　サンプル"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btn40 As System.Windows.Forms.Button
    Friend WithEvents btn35 As System.Windows.Forms.Button
    Friend WithEvents btn30 As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents btn15 As System.Windows.Forms.Button
    Friend WithEvents btn20 As System.Windows.Forms.Button
    Friend WithEvents btn25 As System.Windows.Forms.Button
End Class
