Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ： 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnMoveFirst.Size = New System.Drawing.Size(26, 21)
        Me.btnMoveFirst.TabIndex = 0
        Me.btnMoveFirst.Text = "<<"
        Me.PanelSearchTreeBase.BackColor = System.Drawing.SystemColors.Control
        Me.PanelSearchTreeBase.Controls.Add(Me.PanelSTBottom)
        Me.PanelSearchTreeBase.Controls.Add(Me.PanelSTTop)
        Me.PanelSearchTreeBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSearchTreeBase.Location = New System.Drawing.Point(0, 0)
        Me.PanelSearchTreeBase.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelSearchTreeBase.Name = "PanelSearchTreeBase"
        Me.PanelSearchTreeBase.Size = New System.Drawing.Size(547, 51)
        Me.PanelSearchTreeBase.TabIndex = 0
        '
        'PanelSTBottom
        '
        Me.PanelSTBottom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSTBottom.Controls.Add(Me.grdSearchTree)
        Me.PanelSTBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSTBottom.Location = New System.Drawing.Point(0, 24)
        Me.PanelSTBottom.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelSTBottom.Name = "PanelSTBottom"
        Me.PanelSTBottom.Size = New System.Drawing.Size(547, 27)
        Me.PanelSTBottom.TabIndex = 13
        '
        'grdSearchTree
        '
        Me.grdSearchTree.AllowNavigation = False
        Me.grdSearchTree.AllowSorting = False
        Me.grdSearchTree.BackgroundColor = System.Drawing.SystemColors.Window
        Me.grdSearchTree.CaptionVisible = False
        Me.grdSearchTree.DataMember = ""
        Me.grdSearchTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdSearchTree.FlatMode = True
        Me.grdSearchTree.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.grdSearchTree.HeaderBackColor = System.Drawing.SystemColors.Window
        Me.grdSearchTree.HeaderFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdSearchTree.HeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.grdSearchTree.Location = New System.Drawing.Point(0, 0)
        Me.grdSearchTree.Margin = New System.Windows.Forms.Padding(2)
        Me.grdSearchTree.Name = "grdSearchTree"
        Me.grdSearchTree.ParentRowsVisible = False
        Me.grdSearchTree.ReadOnly = True
        Me.grdSearchTree.RowHeadersVisible = False
        Me.grdSearchTree.Size = New System.Drawing.Size(543, 23)
        Me.grdSearchTree.TabIndex = 0
        Me.grdSearchTree.TabStop = False
        '
        'PanelSTTop
        '
        Me.PanelSTTop.BackgroundImage = CType(resources.GetObject("PanelSTTop.BackgroundImage"), System.Drawing.Image)
        Me.PanelSTTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelSTTop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSTTop.Controls.Add(Me.PictureBox3)
        Me.PanelSTTop.Controls.Add(Me.btnJKBack)
        Me.PanelSTTop.Controls.Add(Me.btnJKForward)
        Me.PanelSTTop.Controls.Add(Me.btnClearJoken)
        Me.PanelSTTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelSTTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelSTTop.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelSTTop.Name = "PanelSTTop"
        Me.PanelSTTop.Size = New System.Drawing.Size(547, 24)
        Me.PanelSTTop.TabIndex = 12
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(8, 1)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(84, 18)
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'btnJKBack
        '
        Me.btnJKBack.BackColor = System.Drawing.Color.Transparent
        Me.btnJKBack.BackgroundImage = CType(resources.GetObject("btnJKBack.BackgroundImage"), System.Drawing.Image)
        Me.btnJKBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnJKBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKBack.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnJKBack.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnJKBack.Location = New System.Drawing.Point(423, 0)
        Me.btnJKBack.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKBack.Name = "btnJKBack"
        Me.btnJKBack.Size = New System.Drawing.Size(20, 20)
        Me.btnJKBack.TabIndex = 6
        Me.btnJKBack.UseVisualStyleBackColor = False
        '
        'btnJKForward
        '
        Me.btnJKForward.BackColor = System.Drawing.Color.Transparent
        Me.btnJKForward.BackgroundImage = CType(resources.GetObject("btnJKForward.BackgroundImage"), System.Drawing.Image)
        Me.btnJKForward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnJKForward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKForward.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnJKForward.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnJKForward.Location = New System.Drawing.Point(443, 0)
        Me.btnJKForward.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKForward.Name = "btnJKForward"
        Me.btnJKForward.Size = New System.Drawing.Size(20, 20)
        Me.btnJKForward.TabIndex = 5
        Me.btnJKForward.UseVisualStyleBackColor = False
        '
        'btnClearJoken
        '
        Me.btnClearJoken.BackColor = System.Drawing.Color.Transparent
        Me.btnClearJoken.BackgroundImage = CType(resources.GetObject("btnClearJoken.BackgroundImage"), System.Drawing.Image)
        Me.btnClearJoken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClearJoken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearJoken.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClearJoken.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClearJoken.Location = New System.Drawing.Point(463, 0)
        Me.btnClearJoken.Margin = New System.Windows.Forms.Padding(2)
        Me.btnClearJoken.Name = "btnClearJoken"
        Me.btnClearJoken.Size = New System.Drawing.Size(80, 20)
        Me.btnClearJoken.TabIndex = 4
        Me.btnClearJoken.UseVisualStyleBackColor = False
        '
        'PanelPreviewControl
        '
        Me.PanelPreviewControl.Controls.Add(Me.btnPreviewControl)
        Me.PanelPreviewControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PanelPreviewControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelPreviewControl.Location = New System.Drawing.Point(547, 0)
        Me.PanelPreviewControl.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelPreviewControl.Name = "PanelPreviewControl"
        Me.PanelPreviewControl.Size = New System.Drawing.Size(12, 642)
        Me.PanelPreviewControl.TabIndex = 9
        '
        'btnPreviewControl
        '
        Me.btnPreviewControl.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPreviewControl.BackColor = System.Drawing.Color.Transparent
        Me.btnPreviewControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPreviewControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPreviewControl.FlatAppearance.BorderSize = 0
        Me.btnPreviewControl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnPreviewControl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPreviewControl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPreviewControl.ImageList = Me.imgPreviewControl
        Me.btnPreviewControl.Location = New System.Drawing.Point(0, 240)
        Me.btnPreviewControl.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPreviewControl.Name = "btnPreviewControl"
        Me.btnPreviewControl.Size = New System.Drawing.Size(10, 50)
        Me.btnPreviewControl.TabIndex = 0
        Me.btnPreviewControl.UseVisualStyleBackColor = False
        '
        'imgPreviewControl
        '
        Me.imgPreviewControl.ImageStream = CType(resources.GetObject("imgPreviewControl.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgPreviewControl.TransparentColor = System.Drawing.Color.Transparent
        Me.imgPreviewControl.Images.SetKeyName(0, "")
        Me.imgPreviewControl.Images.SetKeyName(1, "")
        Me.imgPreviewControl.Images.SetKeyName(2, "")
        Me.imgPreviewControl.Images.SetKeyName(3, "")
        '
        'Timer1
        '
        Me.Timer1.Interval = 500.0R
        Me.Timer1.SynchronizingObject = Me
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 655)
        Me.Controls.Add(Me.PanelMid)
        Me.Controls.Add(Me.PanelRight)
        Me.Controls.Add(Me.splLeft)
        Me.Controls.Add(Me.PanelLeft)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.PanelToolBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Menu = Me.MainMenu
        Me.MinimumSize = New System.Drawing.Size(700, 550)
        Me.Name = "frmMain"
        Me.Text = "センターTen20xx科目"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelLeft.ResumeLayout(False)
        Me.PanelLeftBtm.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrKensakuJoken.ResumeLayout(False)
        Me.modeKihon.ResumeLayout(False)
        Me.modeNendo.ResumeLayout(False)
        Me.modeFreeWord.ResumeLayout(False)
        Me.gboxListJunjo.ResumeLayout(False)
        Me.gboxKensakuTaisyou.ResumeLayout(False)
        Me.modeOldKatei.ResumeLayout(False)
        Me.modeNewKatei.ResumeLayout(False)
        Me.gboxKamoku.ResumeLayout(False)
        Me.modeSakuin.ResumeLayout(False)
        Me.pnlSakuin.ResumeLayout(False)
        Me.PanelLeftTop.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRight.ResumeLayout(False)
        Me.PanelRightBtm.ResumeLayout(False)
        Me.PanelRightBtm.PerformLayout()
        Me.TabCtrPreview.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ContextMenu_KaniHyouji.ResumeLayout(False)
        Me.PanelRightTop.ResumeLayout(False)
        Me.PanelMid.ResumeLayout(False)
        Me.PanelMidBtm.ResumeLayout(False)
        CType(Me.grdWel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWel.ResumeLayout(False)
        Me.PanelWel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMidTop.ResumeLayout(False)
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelResult.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRecord.ResumeLayout(False)
        Me.PanelRecord.PerformLayout()
        Me.PanelSearchTreeBase.ResumeLayout(False)
        Me.PanelSTBottom.ResumeLayout(False)
        CType(Me.grdSearchTree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSTTop.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPreviewControl.ResumeLayout(False)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
