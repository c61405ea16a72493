<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SqlTest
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox_SQL = New System.Windows.Forms.TextBox()
        Me.Button_Run = New System.Windows.Forms.Button()
        Me.DataGridView_Result = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView_Result, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox_SQL)
        Me.Panel1.Controls.Add(Me.Button_Run)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 150)
        Me.Panel1.TabIndex = 0
        '
        'TextBox_SQL
        '
        Me.TextBox_SQL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_SQL.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_SQL.Multiline = True
        Me.TextBox_SQL.Name = "TextBox_SQL"
        Me.TextBox_SQL.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_SQL.Size = New System.Drawing.Size(679, 126)
        Me.TextBox_SQL.TabIndex = 0
        '
        'Button_Run
        '
        Me.Button_Run.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Run.Location = New System.Drawing.Point(697, 12)
        Me.Button_Run.Name = "Button_Run"
        Me.Button_Run.Size = New System.Drawing.Size(75, 23)
        Me.Button_Run.TabIndex = 1
        Me.Button_Run.Text = "実行"
        Me.Button_Run.UseVisualStyleBackColor = True
        '
        'DataGridView_Result
        '
        Me.DataGridView_Result.AllowUserToAddRows = False
        Me.DataGridView_Result.AllowUserToDeleteRows = False
        Me.DataGridView_Result.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Result.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Result.Location = New System.Drawing.Point(0, 150)
        Me.DataGridView_Result.Name = "DataGridView_Result"
        Me.DataGridView_Result.ReadOnly = True
        Me.DataGridView_Result.RowTemplate.Height = 21
        Me.DataGridView_Result.Size = New System.Drawing.Size(784, 412)
        Me.DataGridView_Result.TabIndex = 2
        '
        'Form_SqlTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.DataGridView_Result)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form_SqlTest"
        Me.Text = "SQLテスト"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView_Result, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_SQL As System.Windows.Forms.TextBox
    Friend WithEvents Button_Run As System.Windows.Forms.Button
    Friend WithEvents DataGridView_Result As System.Windows.Forms.DataGridView
End Class
