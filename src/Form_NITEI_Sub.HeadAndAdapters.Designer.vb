Partial Class Form_NITEI_Sub
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        '
        'Label94
        '
        Me.Label94.Size = New System.Drawing.Size(29, 12)
        Me.Label94.TabIndex = 257
        Me.Label94.Text = "分類"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Yotei_eTime
        '
        Me.ComboBox_Yotei_eTime.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Yotei_eTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "TIME_END", True))
        Me.ComboBox_Yotei_eTime.FormattingEnabled = True
        Me.ComboBox_Yotei_eTime.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Yotei_eTime.Location = New System.Drawing.Point(173, 11)
        Me.ComboBox_Yotei_eTime.MaxLength = 5
        Me.ComboBox_Yotei_eTime.Name = "ComboBox_Yotei_eTime"
        Me.ComboBox_Yotei_eTime.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Yotei_eTime.TabIndex = 3
        Me.ComboBox_Yotei_eTime.Text = "17:00"
        '
        'ComboBox_Yotei_sTime
        '
        Me.ComboBox_Yotei_sTime.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Yotei_sTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "TIME_START", True))
        Me.ComboBox_Yotei_sTime.FormattingEnabled = True
        Me.ComboBox_Yotei_sTime.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_Yotei_sTime.Location = New System.Drawing.Point(108, 11)
        Me.ComboBox_Yotei_sTime.MaxLength = 5
        Me.ComboBox_Yotei_sTime.Name = "ComboBox_Yotei_sTime"
        Me.ComboBox_Yotei_sTime.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox_Yotei_sTime.TabIndex = 2
        Me.ComboBox_Yotei_sTime.Text = "08:00"
        '
        'ComboBox_Yotei_Sagyo2
        '
        Me.ComboBox_Yotei_Sagyo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SAGYO_NAME2", True))
        Me.ComboBox_Yotei_Sagyo2.FormattingEnabled = True
        Me.ComboBox_Yotei_Sagyo2.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ComboBox_Yotei_Sagyo2.Location = New System.Drawing.Point(39, 69)
        Me.ComboBox_Yotei_Sagyo2.Name = "ComboBox_Yotei_Sagyo2"
        Me.ComboBox_Yotei_Sagyo2.Size = New System.Drawing.Size(184, 20)
        Me.ComboBox_Yotei_Sagyo2.TabIndex = 6
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(4, 72)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 12)
        Me.Label49.TabIndex = 254
        Me.Label49.Text = "作業2"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Yotei_Syohin
        '
        Me.TextBox_Yotei_Syohin.BackColor = System.Drawing.Color.White
        Me.TextBox_Yotei_Syohin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource_N_SYOHIN, "SYOHIN_NAME", True))
        Me.TextBox_Yotei_Syohin.Enabled = False
        Me.TextBox_Yotei_Syohin.Location = New System.Drawing.Point(39, 31)
        Me.TextBox_Yotei_Syohin.Name = "TextBox_Yotei_Syohin"
        Me.TextBox_Yotei_Syohin.Size = New System.Drawing.Size(184, 19)
        Me.TextBox_Yotei_Syohin.TabIndex = 4
        Me.TextBox_Yotei_Syohin.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(157, 15)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(17, 12)
        Me.Label91.TabIndex = 250
        Me.Label91.Text = "～"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(4, 34)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(29, 12)
        Me.Label92.TabIndex = 249
        Me.Label92.Text = "商品"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(4, 53)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 12)
        Me.Label93.TabIndex = 248
        Me.Label93.Text = "作業1"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Head
        '
        Me.Panel_Head.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Head.Controls.Add(Me.GroupBox_End)
        Me.Panel_Head.Controls.Add(Me.GroupBox_Sagyo)
        Me.Panel_Head.Controls.Add(Me.GroupBox_Head)
        Me.Panel_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(978, 400)
        Me.Panel_Head.TabIndex = 1
        '
        'GroupBox_Sagyo
        '
        Me.GroupBox_Sagyo.Controls.Add(Me.DataGridView_S_Yotei)
        Me.GroupBox_Sagyo.Controls.Add(Me.GroupBox_Sagyo_Min)
        Me.GroupBox_Sagyo.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox_Sagyo.Location = New System.Drawing.Point(0, 126)
        Me.GroupBox_Sagyo.Name = "GroupBox_Sagyo"
        Me.GroupBox_Sagyo.Size = New System.Drawing.Size(974, 224)
        Me.GroupBox_Sagyo.TabIndex = 2
        Me.GroupBox_Sagyo.TabStop = False
        Me.GroupBox_Sagyo.Text = "作業"
        '
        'TableAdapter_J_SYAIN_YOTEI
        '
        Me.TableAdapter_J_SYAIN_YOTEI.ClearBeforeFill = True
        '
        'TableAdapter_J_CAR_YOTEI
        '
        Me.TableAdapter_J_CAR_YOTEI.ClearBeforeFill = True
        '
        'TableAdapter_J_BIHIN_MOVE
        '
        Me.TableAdapter_J_BIHIN_MOVE.ClearBeforeFill = True
        '
        'TableAdapter_N_BUAI
        '
        Me.TableAdapter_N_BUAI.ClearBeforeFill = True
        '
        'TableAdapter_N_OTHER
        '
        Me.TableAdapter_N_OTHER.ClearBeforeFill = True
        '
        'TableAdapter_NITEI_MST
        '
        Me.TableAdapter_NITEI_MST.ClearBeforeFill = True
        '
        'TableAdapter_N_SYOHIN
        '
        Me.TableAdapter_N_SYOHIN.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_MST
        '
        Me.TableAdapter_J_SYOHIN_MST.ClearBeforeFill = True
        '
        'TableAdapter_N_SITAUKE
        '
        Me.TableAdapter_N_SITAUKE.ClearBeforeFill = True
        '
        'TableAdapter_N_SEIKYU
        '
        Me.TableAdapter_N_SEIKYU.ClearBeforeFill = True
        '
        'TableAdapter_MEISAI
        '
        Me.TableAdapter_MEISAI.ClearBeforeFill = True
        '
        'Form_NITEI_Sub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 716)
        Me.Controls.Add(Me.TabControl_Sel_Mode)
        Me.Controls.Add(Me.StatusStrip_nSub)
        Me.Controls.Add(Me.Panel_Head)
        Me.Name = "Form_NITEI_Sub"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "-日程詳細-"
        Me.StatusStrip_nSub.ResumeLayout(False)
        Me.StatusStrip_nSub.PerformLayout()
        Me.TabControl_Sel_Mode.ResumeLayout(False)
        Me.予定.ResumeLayout(False)
        Me.予定.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Yotei_Sel.ResumeLayout(False)
        Me.GroupBox_Main_Seikyu.ResumeLayout(False)
        Me.GroupBox_Main_Seikyu.PerformLayout()
        CType(Me.BindingSource_NITEI_MST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.車両.ResumeLayout(False)
        Me.GroupBox_Car_Deb.ResumeLayout(False)
        Me.GroupBox_Car_Deb.PerformLayout()
        CType(Me.BindingSource_C_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Car, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Car_Sel.ResumeLayout(False)
        Me.Panel_Car_Sel.PerformLayout()
        Me.GroupBox_Car_Yotei.ResumeLayout(False)
        Me.GroupBox_Car_Yotei.PerformLayout()
        Me.GroupBox_C_End.ResumeLayout(False)
        Me.GroupBox_C_End.PerformLayout()
        Me.社員.ResumeLayout(False)
        Me.GroupBox_Sya_Deb.ResumeLayout(False)
        Me.GroupBox_Sya_Deb.PerformLayout()
        CType(Me.BindingSource_S_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Sya, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel_Syain.ResumeLayout(False)
        Me.Panel_Syain.PerformLayout()
        Me.GroupBox_Sya_Yotei.ResumeLayout(False)
        Me.GroupBox_Sya_Yotei.PerformLayout()
        Me.GroupBox_S_End.ResumeLayout(False)
        Me.GroupBox_S_End.PerformLayout()
        Me.備品.ResumeLayout(False)
        Me.GroupBox_BIHI_Deb.ResumeLayout(False)
        Me.GroupBox_BIHI_Deb.PerformLayout()
        CType(Me.BindingSource_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_B_Move, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_Del_San.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel_Bihin.ResumeLayout(False)
        Me.Panel_Bihin.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox_BI_End.ResumeLayout(False)
        Me.GroupBox_BI_End.PerformLayout()
        Me.その他.ResumeLayout(False)
        Me.GroupBox_Oth_Deb.ResumeLayout(False)
        Me.GroupBox_Oth_Deb.PerformLayout()
        CType(Me.BindingSource_N_Other, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Other, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.Panel_Oth_Add.ResumeLayout(False)
        Me.Panel_Oth_Add.PerformLayout()
        Me.Panel_Other.ResumeLayout(False)
        Me.Panel_Other.PerformLayout()
        Me.出来高.ResumeLayout(False)
        Me.出来高.PerformLayout()
        CType(Me.DataGridView_N_BUAI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_N_BUAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buai_Add.ResumeLayout(False)
        Me.Panel_Buai_Add.PerformLayout()
        Me.Panel_Buai.ResumeLayout(False)
        Me.Panel_Buai.PerformLayout()
        Me.GroupBox_Deki_Deb.ResumeLayout(False)
        Me.GroupBox_Deki_Deb.PerformLayout()
        CType(Me.BindingNavigator_BUAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_BUAI.ResumeLayout(False)
        Me.BindingNavigator_BUAI.PerformLayout()
        Me.下請.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource_N_SITAUKE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Sitauke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel_SITAUKE.ResumeLayout(False)
        Me.Panel_SITAUKE.PerformLayout()
        Me.GroupBox_Uke_Sagyo.ResumeLayout(False)
        Me.GroupBox_Uke_Sagyo.PerformLayout()
        Me.GroupBox_Uke_End.ResumeLayout(False)
        Me.GroupBox_Uke_End.PerformLayout()
        Me.請求データ.ResumeLayout(False)
        CType(Me.DataGridView_Seikyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SEIKYU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.支払データ.ResumeLayout(False)
        CType(Me.DataGridView_Meisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_MEISAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.日程MST.ResumeLayout(False)
        CType(Me.DataGridView_NITEI_MST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.デバッグ.ResumeLayout(False)
        CType(Me.DataGridView_S_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_N_SYOHIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Head.ResumeLayout(False)
        Me.GroupBox_Head.PerformLayout()
        Me.GroupBox_End.ResumeLayout(False)
        Me.GroupBox_End.PerformLayout()
        Me.GroupBox_Sagyo_Min.ResumeLayout(False)
        Me.GroupBox_Sagyo_Min.PerformLayout()
        Me.Panel_Yotei_Main.ResumeLayout(False)
        Me.Panel_Yotei.ResumeLayout(False)
        Me.Panel_Yotei.PerformLayout()
        Me.Panel_Uke.ResumeLayout(False)
        Me.Panel_Uke.PerformLayout()
        Me.Panel_Head.ResumeLayout(False)
        Me.GroupBox_Sagyo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
