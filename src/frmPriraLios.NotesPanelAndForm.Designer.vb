Partial Class frmPriraLios
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeNotesPanelAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriraLios))
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(24, 184)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(60, 13)
        Me.Label142.TabIndex = 413
        Me.Label142.Text = "Experience"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(24, 208)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(49, 13)
        Me.Label148.TabIndex = 412
        Me.Label148.Text = "Category"
        '
        'grdWork
        '
        Me.grdWork.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdWork.CheckedImage = CType(resources.GetObject("grdWork.CheckedImage"), System.Drawing.Bitmap)
        Me.grdWork.Cols = 4
        Me.grdWork.Location = New System.Drawing.Point(9, 0)
        Me.grdWork.Name = "grdWork"
        Me.grdWork.Rows = 10
        Me.grdWork.Size = New System.Drawing.Size(565, 122)
        Me.grdWork.TabIndex = 0
        Me.grdWork.UncheckedImage = CType(resources.GetObject("grdWork.UncheckedImage"), System.Drawing.Bitmap)
        '
        'TabPage34
        '
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(593, 623)
        Me.TabPage34.TabIndex = 18
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel4.Controls.Add(Me.cmdEmailelse)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.rtbNotes)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.lblYeartop)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(427, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(601, 23)
        Me.Panel4.TabIndex = 4
        '
        'cmdEmailelse
        '
        Me.cmdEmailelse.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdEmailelse.Location = New System.Drawing.Point(389, 124)
        Me.cmdEmailelse.Name = "cmdEmailelse"
        Me.cmdEmailelse.Size = New System.Drawing.Size(144, 22)
        Me.cmdEmailelse.TabIndex = 8
        Me.cmdEmailelse.Text = "Email to someone else"
        Me.cmdEmailelse.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "General notes"
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button10.Location = New System.Drawing.Point(239, 124)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(144, 22)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Email to student"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button9.Location = New System.Drawing.Point(134, 124)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(99, 22)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "Save to Notes"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button8.Location = New System.Drawing.Point(29, 124)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(99, 22)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Print"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'rtbNotes
        '
        Me.rtbNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbNotes.Location = New System.Drawing.Point(13, 74)
        Me.rtbNotes.Name = "rtbNotes"
        Me.rtbNotes.Size = New System.Drawing.Size(841, 171)
        Me.rtbNotes.TabIndex = 2
        Me.rtbNotes.Text = ""
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(474, 1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(113, 22)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Session notes"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'lblYeartop
        '
        Me.lblYeartop.AutoSize = True
        Me.lblYeartop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYeartop.Location = New System.Drawing.Point(10, 3)
        Me.lblYeartop.Name = "lblYeartop"
        Me.lblYeartop.Size = New System.Drawing.Size(162, 16)
        Me.lblYeartop.TabIndex = 0
        Me.lblYeartop.Tag = "name"
        Me.lblYeartop.Text = "Information for student"
        '
        'frmPriraLios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 649)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "frmPriraLios"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpp1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage25.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        Me.TabPage31.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.TabPage35.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage36.ResumeLayout(False)
        Me.TabPage36.PerformLayout()
        Me.TabPage37.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.TabPage38.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
