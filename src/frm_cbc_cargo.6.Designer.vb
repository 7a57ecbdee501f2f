Partial Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_cargo))
        '
        'btn_Calc
        '
        Me.btn_Calc.Size = New System.Drawing.Size(116, 26)
        Me.btn_Calc.TabIndex = 43
        Me.btn_Calc.TabStop = False
        Me.btn_Calc.Text = "_Berechnung"
        Me.btn_Calc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Calc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Calc.UseVisualStyleBackColor = False
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(562, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'btn_Accept
        '
        Me.btn_Accept.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Accept.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Accept.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Accept.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Accept.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Accept.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Accept.ForeColor = System.Drawing.Color.Black
        Me.btn_Accept.Image = My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(440, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 42
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(847, 39)
        Me.Panel_Head.TabIndex = 3
        '
        'lbl_Head
        '
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.SlateGray
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(460, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_FÖRDERGUT UND FÖRDERLEISTUNG"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.cargo_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'Button_DB_Disconnect
        '
        Me.Button_DB_Disconnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_DB_Disconnect.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_DB_Disconnect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_DB_Disconnect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_DB_Disconnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DB_Disconnect.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DB_Disconnect.ForeColor = System.Drawing.Color.Black
        Me.Button_DB_Disconnect.Image = My.Resources.Resources.disconnect_database_32
        Me.Button_DB_Disconnect.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_DB_Disconnect.Location = New System.Drawing.Point(120, 6)
        Me.Button_DB_Disconnect.Name = "Button_DB_Disconnect"
        Me.Button_DB_Disconnect.Size = New System.Drawing.Size(82, 56)
        Me.Button_DB_Disconnect.TabIndex = 4
        Me.Button_DB_Disconnect.TabStop = False
        Me.Button_DB_Disconnect.Text = "_Trennen"
        Me.Button_DB_Disconnect.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_DB_Disconnect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_DB_Disconnect.UseVisualStyleBackColor = False
        '
        'frm_cbc_cargo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1734, 1061)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.Panel_BM_plus_Results)
        Me.Controls.Add(Me.Panel_BM_plus_Info)
        Me.Controls.Add(Me.Panel_BM_plus_BulkMat)
        Me.Controls.Add(Me.Panel_GC_plus_Info)
        Me.Controls.Add(Me.Panel_GC_plus_Results)
        Me.Controls.Add(Me.Panel_TB)
        Me.Controls.Add(Me.Panel_Environment)
        Me.Controls.Add(Me.Panel_PreDesign)
        Me.Controls.Add(Me.Panel_BM_plus)
        Me.Controls.Add(Me.Panel_GC_plus)
        Me.Controls.Add(Me.Panel_Cargo)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_cargo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_cbc_cargo"
        Me.Panel_TB.ResumeLayout(False)
        Me.Panel_TB_Extras_Sub2.ResumeLayout(False)
        Me.Panel_TB_Sub2.ResumeLayout(False)
        Me.Panel_TB_SubEnd.ResumeLayout(False)
        Me.Panel_TB_Sub1.ResumeLayout(False)
        Me.Panel_Cargo.ResumeLayout(False)
        Me.Panel_Cargo.PerformLayout()
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_Bem.PerformLayout()
        Me.Panel_LW_Stck.ResumeLayout(False)
        Me.Panel_LW_Stck.PerformLayout()
        Me.Panel_LW.ResumeLayout(False)
        Me.Panel_LW.PerformLayout()
        Me.Panel_Cargo_2.ResumeLayout(False)
        Me.Panel_Cargo_2.PerformLayout()
        Me.Panel_Cargo_1.ResumeLayout(False)
        Me.Panel_Cargo_1.PerformLayout()
        Me.Panel_GC_plus.ResumeLayout(False)
        Me.Panel_GC_plus.PerformLayout()
        Me.Panel_MultiLane.ResumeLayout(False)
        Me.Panel_MultiLane.PerformLayout()
        Me.Panel_GC_MultiLane_dy.ResumeLayout(False)
        Me.Panel_GC_MultiLane_dy.PerformLayout()
        CType(Me.PictureBox_Warning_dy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_GC_MultiLane_ny.ResumeLayout(False)
        Me.Panel_GC_MultiLane_ny.PerformLayout()
        Me.Panel_GC_dx.ResumeLayout(False)
        Me.Panel_GC_dx.PerformLayout()
        Me.Panel_GC_gx.ResumeLayout(False)
        Me.Panel_GC_gx.PerformLayout()
        CType(Me.PictureBox_Warning_gx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_GC_w.ResumeLayout(False)
        Me.Panel_GC_w.PerformLayout()
        Me.Panel_GC_l.ResumeLayout(False)
        Me.Panel_GC_l.PerformLayout()
        Me.Panel_GC_me.ResumeLayout(False)
        Me.Panel_GC_me.PerformLayout()
        Me.Panel_BM_plus.ResumeLayout(False)
        Me.Panel_BM_plus.PerformLayout()
        Me.Panel_BM_Epsilon.ResumeLayout(False)
        Me.Panel_BM_Epsilon.PerformLayout()
        CType(Me.PictureBox_Warning_Epsilon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_BM_BeltRadius.ResumeLayout(False)
        Me.Panel_BM_BeltRadius.PerformLayout()
        Me.Panel_TBC_Ground.ResumeLayout(False)
        Me.Panel_TBC_Ground.PerformLayout()
        Me.Panel_TBC_Gamma.ResumeLayout(False)
        Me.Panel_TBC_Gamma.PerformLayout()
        Me.Panel_BBeff.ResumeLayout(False)
        Me.Panel_BBeff.PerformLayout()
        Me.Panel_PreDesign.ResumeLayout(False)
        Me.Panel_PreDesign.PerformLayout()
        Me.Panel_GFX_Alpha.ResumeLayout(False)
        Me.Panel_GFX_Alpha.PerformLayout()
        Me.Panel_ButtonBar_PreDesign.ResumeLayout(False)
        Me.Panel_Alpha_max.ResumeLayout(False)
        Me.Panel_Alpha_max.PerformLayout()
        CType(Me.PictureBox_Warning_Alpha_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_PreDesign_Info.ResumeLayout(False)
        Me.Panel_Environment.ResumeLayout(False)
        Me.Panel_Environment.PerformLayout()
        Me.Panel_GFX_Thermometer.ResumeLayout(False)
        Me.Panel_Tmax.ResumeLayout(False)
        Me.Panel_Tmax.PerformLayout()
        Me.Panel_Tmin.ResumeLayout(False)
        Me.Panel_Tmin.PerformLayout()
        Me.Panel_Halal.ResumeLayout(False)
        Me.Panel_Halal.PerformLayout()
        Me.Panel_FDA.ResumeLayout(False)
        Me.Panel_FDA.PerformLayout()
        Me.Panel_EC.ResumeLayout(False)
        Me.Panel_EC.PerformLayout()
        Me.Panel_GC_plus_Results.ResumeLayout(False)
        Me.Panel_GC_plus_Results.PerformLayout()
        Me.Panel_GC_b_used.ResumeLayout(False)
        Me.Panel_GC_bmin.ResumeLayout(False)
        Me.Panel_GC_mL_max.ResumeLayout(False)
        Me.Panel_GC_mL.ResumeLayout(False)
        Me.Panel_GC_n_max.ResumeLayout(False)
        Me.Panel_GC_v.ResumeLayout(False)
        Me.Panel_GC_n.ResumeLayout(False)
        Me.Panel_GC_plus_Info.ResumeLayout(False)
        Me.Panel_GC_plus_Info.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_BM_plus_BulkMat.ResumeLayout(False)
        Me.Panel_BM_plus_BulkMat.PerformLayout()
        Me.Panel_BM_Rho.ResumeLayout(False)
        Me.Panel_BM_Rho.PerformLayout()
        Me.Panel_BM_CargoDim_max.ResumeLayout(False)
        Me.Panel_BM_CargoDim_max.PerformLayout()
        Me.Panel_Delta_max.ResumeLayout(False)
        Me.Panel_BM_Height_mid.ResumeLayout(False)
        Me.Panel_BM_Height_mid.PerformLayout()
        Me.Panel_BM_Beta.ResumeLayout(False)
        Me.Panel_BM_Beta.PerformLayout()
        Me.Panel_BM_Rho_max.ResumeLayout(False)
        Me.Panel_BM_Rho_max.PerformLayout()
        Me.Panel_BM_Rho_min.ResumeLayout(False)
        Me.Panel_BM_Rho_min.PerformLayout()
        Me.Panel_BM_plus_Info.ResumeLayout(False)
        Me.Panel_BM_plus_Info.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_BM_plus_Results.ResumeLayout(False)
        Me.Panel_BM_plus_Results.PerformLayout()
        Me.Panel_BM_b_SideWalls.ResumeLayout(False)
        Me.Panel_BM_b_used.ResumeLayout(False)
        Me.Panel_BM_h_total.ResumeLayout(False)
        Me.Panel_BM_bmin.ResumeLayout(False)
        Me.Panel_BM_v.ResumeLayout(False)
        Me.Panel_BM_hs_min.ResumeLayout(False)
        Me.Panel_BM_f.ResumeLayout(False)
        Me.Panel_BM_VL.ResumeLayout(False)
        Me.Panel_BM_mL.ResumeLayout(False)
        Me.Panel_BM_Aq_Faktor.ResumeLayout(False)
        Me.Panel_BM_Aq.ResumeLayout(False)
        Me.Panel_Results.ResumeLayout(False)
        Me.Panel_Results.PerformLayout()
        Me.Panel_v.ResumeLayout(False)
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Dec.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
