Partial Class Form_SYAIN
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 78
        '
        'SY_HISTORY_FLG
        '
        Me.SY_HISTORY_FLG.DataPropertyName = "HISTORY_FLG"
        Me.SY_HISTORY_FLG.HeaderText = "HISTORY_FLG"
        Me.SY_HISTORY_FLG.Name = "SY_HISTORY_FLG"
        Me.SY_HISTORY_FLG.ReadOnly = True
        Me.SY_HISTORY_FLG.Visible = False
        Me.SY_HISTORY_FLG.Width = 84
        '
        'SY_DIVISION_FLG
        '
        Me.SY_DIVISION_FLG.DataPropertyName = "DIVISION_FLG"
        Me.SY_DIVISION_FLG.HeaderText = "DIVISION_FLG"
        Me.SY_DIVISION_FLG.Name = "SY_DIVISION_FLG"
        Me.SY_DIVISION_FLG.ReadOnly = True
        Me.SY_DIVISION_FLG.Visible = False
        Me.SY_DIVISION_FLG.Width = 84
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CHANGE_DAY"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 85
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SYAIN_NAME"
        Me.DataGridViewTextBoxColumn8.HeaderText = "名前"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 54
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SYAIN_FURI"
        Me.DataGridViewTextBoxColumn9.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 65
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SYAIN_STATUS"
        Me.DataGridViewTextBoxColumn23.HeaderText = "状況"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 54
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "SYU_KANOU_DAY"
        Me.DataGridViewTextBoxColumn22.HeaderText = "週間可能日"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 90
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "SYAIN_MOYORI_EKI"
        Me.DataGridViewTextBoxColumn56.HeaderText = "最寄駅"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 66
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SYAIN_KEITAI"
        Me.DataGridViewTextBoxColumn15.HeaderText = "携帯"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 54
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "SYAIN_KEITAI_MAIL"
        Me.DataGridViewTextBoxColumn49.HeaderText = "携帯MAIL"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SYAIN_TEL"
        Me.DataGridViewTextBoxColumn16.HeaderText = "TEL"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SYAIN_FAX"
        Me.DataGridViewTextBoxColumn17.HeaderText = "FAX"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 52
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "SYAIN_MAIL"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MAIL"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 56
        '
        'SY_ENTRY_DAY
        '
        Me.SY_ENTRY_DAY.DataPropertyName = "ENTRY_DAY"
        Me.SY_ENTRY_DAY.HeaderText = "初期登録日"
        Me.SY_ENTRY_DAY.Name = "SY_ENTRY_DAY"
        Me.SY_ENTRY_DAY.ReadOnly = True
        Me.SY_ENTRY_DAY.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SYAIN_BIKOU"
        Me.DataGridViewTextBoxColumn27.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 54
        '
        'SY_SYAIN_CODE
        '
        Me.SY_SYAIN_CODE.DataPropertyName = "SYAIN_CODE"
        Me.SY_SYAIN_CODE.HeaderText = "社員番号"
        Me.SY_SYAIN_CODE.Name = "SY_SYAIN_CODE"
        Me.SY_SYAIN_CODE.ReadOnly = True
        Me.SY_SYAIN_CODE.Width = 78
        '
        'StatusStrip_SYAIN
        '
        Me.StatusStrip_SYAIN.Location = New System.Drawing.Point(0, 546)
        Me.StatusStrip_SYAIN.Name = "StatusStrip_SYAIN"
        Me.StatusStrip_SYAIN.Size = New System.Drawing.Size(954, 22)
        Me.StatusStrip_SYAIN.TabIndex = 52
        Me.StatusStrip_SYAIN.Text = "StatusStrip1"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Del)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Add)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Save)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button_Cancel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Tab)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel_Head)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox_SYain_Code)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BindingNavigator_SYA)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_J_SYAIN)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl_Sel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Sel)
        Me.SplitContainer1.Size = New System.Drawing.Size(954, 546)
        Me.SplitContainer1.SplitterDistance = 761
        Me.SplitContainer1.TabIndex = 52
        '
        'Button_Add
        '
        Me.Button_Add.BackColor = System.Drawing.Color.White
        Me.Button_Add.Location = New System.Drawing.Point(206, 1)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(70, 23)
        Me.Button_Add.TabIndex = 209
        Me.Button_Add.TabStop = False
        Me.Button_Add.Text = "新規追加"
        Me.Button_Add.UseVisualStyleBackColor = False
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Save.Location = New System.Drawing.Point(282, 1)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(70, 23)
        Me.Button_Save.TabIndex = 211
        Me.Button_Save.TabStop = False
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Cancel.Location = New System.Drawing.Point(358, 1)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(70, 23)
        Me.Button_Cancel.TabIndex = 210
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Panel_Sel
        '
        Me.Panel_Sel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Sel.Controls.Add(Me.CheckBox_List_All)
        Me.Panel_Sel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Sel.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Sel.Name = "Panel_Sel"
        Me.Panel_Sel.Size = New System.Drawing.Size(189, 22)
        Me.Panel_Sel.TabIndex = 9
        '
        'CheckBox_List_All
        '
        Me.CheckBox_List_All.AutoSize = True
        Me.CheckBox_List_All.Location = New System.Drawing.Point(3, 1)
        Me.CheckBox_List_All.Name = "CheckBox_List_All"
        Me.CheckBox_List_All.Size = New System.Drawing.Size(100, 16)
        Me.CheckBox_List_All.TabIndex = 16
        Me.CheckBox_List_All.Text = "削除データ表示"
        Me.CheckBox_List_All.UseVisualStyleBackColor = True
        '
        'TableAdapter_J_SYAIN
        '
        Me.TableAdapter_J_SYAIN.ClearBeforeFill = True
        '
        'TableAdapter_J_SYAIN_YOTEI
        '
        Me.TableAdapter_J_SYAIN_YOTEI.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_USE
        '
        Me.TableAdapter_J_SYOHIN_USE.ClearBeforeFill = True
        '
        'TableAdapter_VIEW_NITEI_SYAIN_LIST
        '
        Me.TableAdapter_VIEW_NITEI_SYAIN_LIST.ClearBeforeFill = True
        '
        'TableAdapter_J_KAISYA
        '
        Me.TableAdapter_J_KAISYA.ClearBeforeFill = True
        '
        'TableAdapter_J_SYOHIN_MST
        '
        Me.TableAdapter_J_SYOHIN_MST.ClearBeforeFill = True
        '
        'TableAdapter_MEISAI
        '
        Me.TableAdapter_MEISAI.ClearBeforeFill = True
        '
        'Form_SYAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 568)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip_SYAIN)
        Me.Name = "Form_SYAIN"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "社員台帳"
        CType(Me.BindingNavigator_SYA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_SYA.ResumeLayout(False)
        Me.BindingNavigator_SYA.PerformLayout()
        CType(Me.BindingSource_SYA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriviVexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Sel.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        CType(Me.PictureBox_Sya, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Status.ResumeLayout(False)
        Me.Panel_Tab.ResumeLayout(False)
        Me.TabControl_F_SYAIN_DATA.ResumeLayout(False)
        Me.住所.ResumeLayout(False)
        Me.Panel_Adless.ResumeLayout(False)
        Me.Panel_Adless.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.個人情報.ResumeLayout(False)
        Me.Panel_Kojin.ResumeLayout(False)
        Me.Panel_Kojin.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox_PH.ResumeLayout(False)
        Me.連絡先.ResumeLayout(False)
        Me.Panel_Renraku.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.予定.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        CType(Me.DataGridView_Yotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSource_S_YOTEI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Yotei.ResumeLayout(False)
        Me.Panel_Yotei.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        CType(Me.DataGridView_Kadou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_S_Yotei_List, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView_Meisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_MEISAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.BindingSource_Jisya, System.ComponentModel.ISupportInitialize).EndInit()
        Me.社員単価.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_SHO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        CType(Me.DataGridView_Tanka_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Tanka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Tanka.ResumeLayout(False)
        Me.デバッグ.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView_J_SYAIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel_Sel.ResumeLayout(False)
        Me.Panel_Sel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
