<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 切抜サイズフォーム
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.N幅 = New System.Windows.Forms.NumericUpDown()
        Me.N高 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BOK = New System.Windows.Forms.Button()
        Me.Bキャンセル = New System.Windows.Forms.Button()
        CType(Me.N幅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N高, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "範囲指定のサイズを入力してください"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(100, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 85)
        Me.Label2.TabIndex = 1
        '
        'N幅
        '
        Me.N幅.Location = New System.Drawing.Point(102, 51)
        Me.N幅.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N幅.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.N幅.Name = "N幅"
        Me.N幅.Size = New System.Drawing.Size(63, 19)
        Me.N幅.TabIndex = 2
        Me.N幅.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N幅.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'N高
        '
        Me.N高.Location = New System.Drawing.Point(16, 113)
        Me.N高.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N高.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.N高.Name = "N高"
        Me.N高.Size = New System.Drawing.Size(65, 19)
        Me.N高.TabIndex = 3
        Me.N高.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.N高.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "幅（ピクセル）"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "高さ（ピクセル）"
        '
        'BOK
        '
        Me.BOK.Location = New System.Drawing.Point(16, 189)
        Me.BOK.Name = "BOK"
        Me.BOK.Size = New System.Drawing.Size(98, 31)
        Me.BOK.TabIndex = 6
        Me.BOK.Text = "OK"
        Me.BOK.UseVisualStyleBackColor = True
        '
        'Bキャンセル
        '
        Me.Bキャンセル.Location = New System.Drawing.Point(132, 188)
        Me.Bキャンセル.Name = "Bキャンセル"
        Me.Bキャンセル.Size = New System.Drawing.Size(98, 31)
        Me.Bキャンセル.TabIndex = 7
        Me.Bキャンセル.Text = "キャンセル"
        Me.Bキャンセル.UseVisualStyleBackColor = True
        '
        '切抜サイズフォーム
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(242, 231)
        Me.ControlBox = False
        Me.Controls.Add(Me.Bキャンセル)
        Me.Controls.Add(Me.BOK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.N高)
        Me.Controls.Add(Me.N幅)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "切抜サイズフォーム"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "サイズ入力フォーム"
        Me.TopMost = True
        CType(Me.N幅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N高, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents N幅 As NumericUpDown
    Friend WithEvents N高 As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents BOK As Button
    Friend WithEvents Bキャンセル As Button
End Class
