<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Num_Inp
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Button_0 = New System.Windows.Forms.Button
        Me.Button_2 = New System.Windows.Forms.Button
        Me.Button_1 = New System.Windows.Forms.Button
        Me.Button_3 = New System.Windows.Forms.Button
        Me.Button_4 = New System.Windows.Forms.Button
        Me.Button_5 = New System.Windows.Forms.Button
        Me.Button_6 = New System.Windows.Forms.Button
        Me.Button_7 = New System.Windows.Forms.Button
        Me.Button_8 = New System.Windows.Forms.Button
        Me.Button_9 = New System.Windows.Forms.Button
        Me.Button_Ret = New System.Windows.Forms.Button
        Me.Button_Plus = New System.Windows.Forms.Button
        Me.Button_Hiku = New System.Windows.Forms.Button
        Me.Button_Kakeru = New System.Windows.Forms.Button
        Me.Button_Waru = New System.Windows.Forms.Button
        Me.Button_Dot = New System.Windows.Forms.Button
        Me.Button_C = New System.Windows.Forms.Button
        Me.Button_CE = New System.Windows.Forms.Button
        Me.Button_Pa = New System.Windows.Forms.Button
        Me.Button_PM = New System.Windows.Forms.Button
        Me.Button_Zei_P = New System.Windows.Forms.Button
        Me.Button_Zei_M = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_Copy = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MaskedTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.MaskedTextBox1.Size = New System.Drawing.Size(238, 31)
        Me.MaskedTextBox1.TabIndex = 1
        Me.MaskedTextBox1.TabStop = False
        Me.MaskedTextBox1.Text = "0"
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_0
        '
        Me.Button_0.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_0.ForeColor = System.Drawing.Color.Blue
        Me.Button_0.Location = New System.Drawing.Point(51, 213)
        Me.Button_0.Name = "Button_0"
        Me.Button_0.Size = New System.Drawing.Size(88, 39)
        Me.Button_0.TabIndex = 1
        Me.Button_0.TabStop = False
        Me.Button_0.Text = "0"
        Me.Button_0.UseVisualStyleBackColor = True
        '
        'Button_2
        '
        Me.Button_2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_2.ForeColor = System.Drawing.Color.Blue
        Me.Button_2.Location = New System.Drawing.Point(98, 168)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(41, 39)
        Me.Button_2.TabIndex = 2
        Me.Button_2.TabStop = False
        Me.Button_2.Text = "2"
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Button_1
        '
        Me.Button_1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_1.ForeColor = System.Drawing.Color.Blue
        Me.Button_1.Location = New System.Drawing.Point(51, 168)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(41, 39)
        Me.Button_1.TabIndex = 3
        Me.Button_1.TabStop = False
        Me.Button_1.Text = "1"
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'Button_3
        '
        Me.Button_3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_3.ForeColor = System.Drawing.Color.Blue
        Me.Button_3.Location = New System.Drawing.Point(145, 168)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(41, 39)
        Me.Button_3.TabIndex = 4
        Me.Button_3.TabStop = False
        Me.Button_3.Text = "3"
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Button_4
        '
        Me.Button_4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_4.ForeColor = System.Drawing.Color.Blue
        Me.Button_4.Location = New System.Drawing.Point(51, 123)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(41, 39)
        Me.Button_4.TabIndex = 5
        Me.Button_4.TabStop = False
        Me.Button_4.Text = "4"
        Me.Button_4.UseVisualStyleBackColor = True
        '
        'Button_5
        '
        Me.Button_5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_5.ForeColor = System.Drawing.Color.Blue
        Me.Button_5.Location = New System.Drawing.Point(98, 123)
        Me.Button_5.Name = "Button_5"
        Me.Button_5.Size = New System.Drawing.Size(41, 39)
        Me.Button_5.TabIndex = 6
        Me.Button_5.TabStop = False
        Me.Button_5.Text = "5"
        Me.Button_5.UseVisualStyleBackColor = True
        '
        'Button_6
        '
        Me.Button_6.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_6.ForeColor = System.Drawing.Color.Blue
        Me.Button_6.Location = New System.Drawing.Point(145, 123)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(41, 39)
        Me.Button_6.TabIndex = 7
        Me.Button_6.TabStop = False
        Me.Button_6.Text = "6"
        Me.Button_6.UseVisualStyleBackColor = True
        '
        'Button_7
        '
        Me.Button_7.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_7.ForeColor = System.Drawing.Color.Blue
        Me.Button_7.Location = New System.Drawing.Point(51, 78)
        Me.Button_7.Name = "Button_7"
        Me.Button_7.Size = New System.Drawing.Size(41, 39)
        Me.Button_7.TabIndex = 8
        Me.Button_7.TabStop = False
        Me.Button_7.Text = "7"
        Me.Button_7.UseVisualStyleBackColor = True
        '
        'Button_8
        '
        Me.Button_8.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_8.ForeColor = System.Drawing.Color.Blue
        Me.Button_8.Location = New System.Drawing.Point(98, 78)
        Me.Button_8.Name = "Button_8"
        Me.Button_8.Size = New System.Drawing.Size(41, 39)
        Me.Button_8.TabIndex = 9
        Me.Button_8.TabStop = False
        Me.Button_8.Text = "8"
        Me.Button_8.UseVisualStyleBackColor = True
        '
        'Button_9
        '
        Me.Button_9.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_9.ForeColor = System.Drawing.Color.Blue
        Me.Button_9.Location = New System.Drawing.Point(145, 78)
        Me.Button_9.Name = "Button_9"
        Me.Button_9.Size = New System.Drawing.Size(41, 39)
        Me.Button_9.TabIndex = 10
        Me.Button_9.TabStop = False
        Me.Button_9.Text = "9"
        Me.Button_9.UseVisualStyleBackColor = True
        '
        'Button_Ret
        '
        Me.Button_Ret.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Ret.ForeColor = System.Drawing.Color.Blue
        Me.Button_Ret.Location = New System.Drawing.Point(145, 258)
        Me.Button_Ret.Name = "Button_Ret"
        Me.Button_Ret.Size = New System.Drawing.Size(88, 39)
        Me.Button_Ret.TabIndex = 11
        Me.Button_Ret.TabStop = False
        Me.Button_Ret.Text = "＝"
        Me.Button_Ret.UseVisualStyleBackColor = True
        '
        'Button_Plus
        '
        Me.Button_Plus.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Plus.ForeColor = System.Drawing.Color.Red
        Me.Button_Plus.Location = New System.Drawing.Point(192, 213)
        Me.Button_Plus.Name = "Button_Plus"
        Me.Button_Plus.Size = New System.Drawing.Size(41, 39)
        Me.Button_Plus.TabIndex = 12
        Me.Button_Plus.TabStop = False
        Me.Button_Plus.Text = "+"
        Me.Button_Plus.UseVisualStyleBackColor = True
        '
        'Button_Hiku
        '
        Me.Button_Hiku.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Hiku.ForeColor = System.Drawing.Color.Red
        Me.Button_Hiku.Location = New System.Drawing.Point(192, 168)
        Me.Button_Hiku.Name = "Button_Hiku"
        Me.Button_Hiku.Size = New System.Drawing.Size(41, 39)
        Me.Button_Hiku.TabIndex = 13
        Me.Button_Hiku.TabStop = False
        Me.Button_Hiku.Text = "-"
        Me.Button_Hiku.UseVisualStyleBackColor = True
        '
        'Button_Kakeru
        '
        Me.Button_Kakeru.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Kakeru.ForeColor = System.Drawing.Color.Red
        Me.Button_Kakeru.Location = New System.Drawing.Point(192, 123)
        Me.Button_Kakeru.Name = "Button_Kakeru"
        Me.Button_Kakeru.Size = New System.Drawing.Size(41, 39)
        Me.Button_Kakeru.TabIndex = 14
        Me.Button_Kakeru.TabStop = False
        Me.Button_Kakeru.Text = "×"
        Me.Button_Kakeru.UseVisualStyleBackColor = True
        '
        'Button_Waru
        '
        Me.Button_Waru.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Waru.ForeColor = System.Drawing.Color.Red
        Me.Button_Waru.Location = New System.Drawing.Point(192, 78)
        Me.Button_Waru.Name = "Button_Waru"
        Me.Button_Waru.Size = New System.Drawing.Size(41, 39)
        Me.Button_Waru.TabIndex = 16
        Me.Button_Waru.TabStop = False
        Me.Button_Waru.Text = "÷"
        Me.Button_Waru.UseVisualStyleBackColor = True
        '
        'Button_Dot
        '
        Me.Button_Dot.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Dot.ForeColor = System.Drawing.Color.Blue
        Me.Button_Dot.Location = New System.Drawing.Point(145, 213)
        Me.Button_Dot.Name = "Button_Dot"
        Me.Button_Dot.Size = New System.Drawing.Size(41, 39)
        Me.Button_Dot.TabIndex = 17
        Me.Button_Dot.TabStop = False
        Me.Button_Dot.Text = "."
        Me.Button_Dot.UseVisualStyleBackColor = True
        '
        'Button_C
        '
        Me.Button_C.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_C.ForeColor = System.Drawing.Color.Red
        Me.Button_C.Location = New System.Drawing.Point(4, 78)
        Me.Button_C.Name = "Button_C"
        Me.Button_C.Size = New System.Drawing.Size(41, 39)
        Me.Button_C.TabIndex = 18
        Me.Button_C.TabStop = False
        Me.Button_C.Text = "C"
        Me.Button_C.UseVisualStyleBackColor = True
        '
        'Button_CE
        '
        Me.Button_CE.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_CE.ForeColor = System.Drawing.Color.Red
        Me.Button_CE.Location = New System.Drawing.Point(4, 123)
        Me.Button_CE.Name = "Button_CE"
        Me.Button_CE.Size = New System.Drawing.Size(41, 39)
        Me.Button_CE.TabIndex = 19
        Me.Button_CE.TabStop = False
        Me.Button_CE.Text = "CE"
        Me.Button_CE.UseVisualStyleBackColor = True
        '
        'Button_Pa
        '
        Me.Button_Pa.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Pa.ForeColor = System.Drawing.Color.Blue
        Me.Button_Pa.Location = New System.Drawing.Point(4, 168)
        Me.Button_Pa.Name = "Button_Pa"
        Me.Button_Pa.Size = New System.Drawing.Size(41, 39)
        Me.Button_Pa.TabIndex = 20
        Me.Button_Pa.TabStop = False
        Me.Button_Pa.Text = "%"
        Me.Button_Pa.UseVisualStyleBackColor = True
        '
        'Button_PM
        '
        Me.Button_PM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_PM.ForeColor = System.Drawing.Color.Blue
        Me.Button_PM.Location = New System.Drawing.Point(4, 213)
        Me.Button_PM.Name = "Button_PM"
        Me.Button_PM.Size = New System.Drawing.Size(41, 39)
        Me.Button_PM.TabIndex = 21
        Me.Button_PM.TabStop = False
        Me.Button_PM.Text = "+/-"
        Me.Button_PM.UseVisualStyleBackColor = True
        '
        'Button_Zei_P
        '
        Me.Button_Zei_P.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Zei_P.ForeColor = System.Drawing.Color.Blue
        Me.Button_Zei_P.Location = New System.Drawing.Point(4, 258)
        Me.Button_Zei_P.Name = "Button_Zei_P"
        Me.Button_Zei_P.Size = New System.Drawing.Size(65, 39)
        Me.Button_Zei_P.TabIndex = 22
        Me.Button_Zei_P.TabStop = False
        Me.Button_Zei_P.Text = "税込"
        Me.Button_Zei_P.UseVisualStyleBackColor = True
        '
        'Button_Zei_M
        '
        Me.Button_Zei_M.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Zei_M.ForeColor = System.Drawing.Color.Blue
        Me.Button_Zei_M.Location = New System.Drawing.Point(74, 258)
        Me.Button_Zei_M.Name = "Button_Zei_M"
        Me.Button_Zei_M.Size = New System.Drawing.Size(65, 39)
        Me.Button_Zei_M.TabIndex = 23
        Me.Button_Zei_M.TabStop = False
        Me.Button_Zei_M.Text = "税抜"
        Me.Button_Zei_M.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.Location = New System.Drawing.Point(157, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(76, 19)
        Me.TextBox1.TabIndex = 24
        Me.TextBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 15)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Calculator"
        '
        'Button_Copy
        '
        Me.Button_Copy.BackColor = System.Drawing.Color.White
        Me.Button_Copy.Location = New System.Drawing.Point(4, 5)
        Me.Button_Copy.Name = "Button_Copy"
        Me.Button_Copy.Size = New System.Drawing.Size(41, 21)
        Me.Button_Copy.TabIndex = 2
        Me.Button_Copy.TabStop = False
        Me.Button_Copy.Text = "コピー"
        Me.Button_Copy.UseVisualStyleBackColor = False
        '
        'Form_Num_Inp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(238, 300)
        Me.Controls.Add(Me.Button_Copy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button_Zei_M)
        Me.Controls.Add(Me.Button_Zei_P)
        Me.Controls.Add(Me.Button_PM)
        Me.Controls.Add(Me.Button_Pa)
        Me.Controls.Add(Me.Button_CE)
        Me.Controls.Add(Me.Button_C)
        Me.Controls.Add(Me.Button_Dot)
        Me.Controls.Add(Me.Button_Waru)
        Me.Controls.Add(Me.Button_Kakeru)
        Me.Controls.Add(Me.Button_Hiku)
        Me.Controls.Add(Me.Button_Plus)
        Me.Controls.Add(Me.Button_Ret)
        Me.Controls.Add(Me.Button_9)
        Me.Controls.Add(Me.Button_8)
        Me.Controls.Add(Me.Button_7)
        Me.Controls.Add(Me.Button_6)
        Me.Controls.Add(Me.Button_5)
        Me.Controls.Add(Me.Button_4)
        Me.Controls.Add(Me.Button_3)
        Me.Controls.Add(Me.Button_1)
        Me.Controls.Add(Me.Button_2)
        Me.Controls.Add(Me.Button_0)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(246, 334)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(246, 334)
        Me.Name = "Form_Num_Inp"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-電卓-"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button_0 As System.Windows.Forms.Button
    Friend WithEvents Button_2 As System.Windows.Forms.Button
    Friend WithEvents Button_1 As System.Windows.Forms.Button
    Friend WithEvents Button_3 As System.Windows.Forms.Button
    Friend WithEvents Button_4 As System.Windows.Forms.Button
    Friend WithEvents Button_5 As System.Windows.Forms.Button
    Friend WithEvents Button_6 As System.Windows.Forms.Button
    Friend WithEvents Button_7 As System.Windows.Forms.Button
    Friend WithEvents Button_8 As System.Windows.Forms.Button
    Friend WithEvents Button_9 As System.Windows.Forms.Button
    Friend WithEvents Button_Ret As System.Windows.Forms.Button
    Friend WithEvents Button_Plus As System.Windows.Forms.Button
    Friend WithEvents Button_Hiku As System.Windows.Forms.Button
    Friend WithEvents Button_Kakeru As System.Windows.Forms.Button
    Friend WithEvents Button_Waru As System.Windows.Forms.Button
    Friend WithEvents Button_Dot As System.Windows.Forms.Button
    Friend WithEvents Button_C As System.Windows.Forms.Button
    Friend WithEvents Button_CE As System.Windows.Forms.Button
    Friend WithEvents Button_Pa As System.Windows.Forms.Button
    Friend WithEvents Button_PM As System.Windows.Forms.Button
    Friend WithEvents Button_Zei_P As System.Windows.Forms.Button
    Friend WithEvents Button_Zei_M As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Copy As System.Windows.Forms.Button
End Class
