<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 確認フォーム
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Bはい = New System.Windows.Forms.Button()
        Me.Bいいえ = New System.Windows.Forms.Button()
        Me.Ch今後 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 62)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "スキャン画面を閉じても" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よろしいですか？"
        '
        'Bはい
        '
        Me.Bはい.Location = New System.Drawing.Point(21, 116)
        Me.Bはい.Name = "Bはい"
        Me.Bはい.Size = New System.Drawing.Size(115, 35)
        Me.Bはい.TabIndex = 1
        Me.Bはい.Text = "はい"
        Me.Bはい.UseVisualStyleBackColor = True
        '
        'Bいいえ
        '
        Me.Bいいえ.Location = New System.Drawing.Point(142, 116)
        Me.Bいいえ.Name = "Bいいえ"
        Me.Bいいえ.Size = New System.Drawing.Size(115, 35)
        Me.Bいいえ.TabIndex = 2
        Me.Bいいえ.Text = "いいえ"
        Me.Bいいえ.UseVisualStyleBackColor = True
        '
        'Ch今後
        '
        Me.Ch今後.AutoSize = True
        Me.Ch今後.Location = New System.Drawing.Point(27, 94)
        Me.Ch今後.Name = "Ch今後"
        Me.Ch今後.Size = New System.Drawing.Size(109, 16)
        Me.Ch今後.TabIndex = 3
        Me.Ch今後.Text = "今後、確認しない"
        Me.Ch今後.UseVisualStyleBackColor = True
        '
        '確認フォーム
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(273, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ch今後)
        Me.Controls.Add(Me.Bいいえ)
        Me.Controls.Add(Me.Bはい)
        Me.Controls.Add(Me.Label1)
        Me.Name = "確認フォーム"
        Me.Text = "確認"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Bはい As Button
    Friend WithEvents Bいいえ As Button
    Friend WithEvents Ch今後 As CheckBox
End Class
