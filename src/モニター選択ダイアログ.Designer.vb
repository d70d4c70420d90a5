<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class モニター選択ダイアログ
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.画面パネル = New System.Windows.Forms.Panel()
        Me.CMS倍率 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ボタン100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ボタン125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ボタン150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ボタン200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ボタンその他 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.CMS倍率.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(140, 478)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(244, 44)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(125, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(116, 38)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "閉じる"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 30)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "表示倍率が100％でないモニターを教えて下さい"
        '
        '画面パネル
        '
        Me.画面パネル.BackColor = System.Drawing.Color.Silver
        Me.画面パネル.Dock = System.Windows.Forms.DockStyle.Top
        Me.画面パネル.Location = New System.Drawing.Point(0, 30)
        Me.画面パネル.Name = "画面パネル"
        Me.画面パネル.Size = New System.Drawing.Size(396, 442)
        Me.画面パネル.TabIndex = 7
        '
        'CMS倍率
        '
        Me.CMS倍率.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ボタン100, Me.ボタン125, Me.ボタン150, Me.ボタン200, Me.ボタンその他})
        Me.CMS倍率.Name = "CMS倍率"
        Me.CMS倍率.Size = New System.Drawing.Size(161, 139)
        Me.CMS倍率.Text = "表示倍率を選んでください"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.ToolStripTextBox1.Text = "モニターの表示倍率"
        '
        'ボタン100
        '
        Me.ボタン100.Name = "ボタン100"
        Me.ボタン100.Size = New System.Drawing.Size(160, 22)
        Me.ボタン100.Text = "100％"
        '
        'ボタン125
        '
        Me.ボタン125.Name = "ボタン125"
        Me.ボタン125.Size = New System.Drawing.Size(160, 22)
        Me.ボタン125.Text = "125％"
        '
        'ボタン150
        '
        Me.ボタン150.Name = "ボタン150"
        Me.ボタン150.Size = New System.Drawing.Size(160, 22)
        Me.ボタン150.Text = "150％"
        '
        'ボタン200
        '
        Me.ボタン200.Name = "ボタン200"
        Me.ボタン200.Size = New System.Drawing.Size(160, 22)
        Me.ボタン200.Text = "200％"
        '
        'ボタンその他
        '
        Me.ボタンその他.Name = "ボタンその他"
        Me.ボタンその他.Size = New System.Drawing.Size(160, 22)
        Me.ボタンその他.Text = "その他"
        '
        'モニター選択ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 528)
        Me.Controls.Add(Me.画面パネル)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "モニター選択ダイアログ"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "モニター選択ダイアログ"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.CMS倍率.ResumeLayout(False)
        Me.CMS倍率.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents 画面パネル As Panel
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents CMS倍率 As ContextMenuStrip
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ボタン100 As ToolStripMenuItem
    Friend WithEvents ボタン125 As ToolStripMenuItem
    Friend WithEvents ボタン150 As ToolStripMenuItem
    Friend WithEvents ボタン200 As ToolStripMenuItem
    Friend WithEvents ボタンその他 As ToolStripMenuItem
End Class
