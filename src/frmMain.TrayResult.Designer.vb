Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblTitleSetsumon.Size = New System.Drawing.Size(34, 16)
        Me.lblTitleSetsumon.TabIndex = 78
        Me.lblTitleSetsumon.Text = "設問"
        '
        'lblTitleMondaiNaiyou
        '
        Me.lblTitleMondaiNaiyou.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblTitleMondaiNaiyou.Location = New System.Drawing.Point(6, 58)
        Me.lblTitleMondaiNaiyou.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitleMondaiNaiyou.Name = "lblTitleMondaiNaiyou"
        Me.lblTitleMondaiNaiyou.Size = New System.Drawing.Size(101, 16)
        Me.lblTitleMondaiNaiyou.TabIndex = 77
        Me.lblTitleMondaiNaiyou.Text = "単元・内容"
        '
        'lblTitleFileNo
        '
        Me.lblTitleFileNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblTitleFileNo.Location = New System.Drawing.Point(6, 32)
        Me.lblTitleFileNo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitleFileNo.Name = "lblTitleFileNo"
        Me.lblTitleFileNo.Size = New System.Drawing.Size(42, 16)
        Me.lblTitleFileNo.TabIndex = 76
        Me.lblTitleFileNo.Text = "FileNo"
        '
        'txtFileNo
        '
        Me.txtFileNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFileNo.Location = New System.Drawing.Point(48, 28)
        Me.txtFileNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFileNo.Name = "txtFileNo"
        Me.txtFileNo.ReadOnly = True
        Me.txtFileNo.Size = New System.Drawing.Size(64, 19)
        Me.txtFileNo.TabIndex = 75
        Me.txtFileNo.Text = "E000E0"
        '
        'txtSetsumon
        '
        Me.txtSetsumon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSetsumon.Location = New System.Drawing.Point(160, 28)
        Me.txtSetsumon.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSetsumon.Name = "txtSetsumon"
        Me.txtSetsumon.ReadOnly = True
        Me.txtSetsumon.Size = New System.Drawing.Size(194, 19)
        Me.txtSetsumon.TabIndex = 74
        '
        'txtMondaiNaiyou
        '
        Me.txtMondaiNaiyou.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMondaiNaiyou.Location = New System.Drawing.Point(8, 74)
        Me.txtMondaiNaiyou.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMondaiNaiyou.Name = "txtMondaiNaiyou"
        Me.txtMondaiNaiyou.ReadOnly = True
        Me.txtMondaiNaiyou.Size = New System.Drawing.Size(346, 19)
        Me.txtMondaiNaiyou.TabIndex = 72
        '
        'txtKaniHyouji
        '
        Me.txtKaniHyouji.AgreementWord = False
        Me.txtKaniHyouji.BackColor = System.Drawing.Color.White
        Me.txtKaniHyouji.ContextMenuStrip = Me.ContextMenu_KaniHyouji
        Me.txtKaniHyouji.Location = New System.Drawing.Point(8, 120)
        Me.txtKaniHyouji.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKaniHyouji.MaxLength = 32767
        Me.txtKaniHyouji.Name = "txtKaniHyouji"
        Me.txtKaniHyouji.ReadOnly = True
        Me.txtKaniHyouji.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtKaniHyouji.Size = New System.Drawing.Size(346, 225)
        Me.txtKaniHyouji.TabIndex = 6
        Me.txtKaniHyouji.Text = ""
        '
        'ContextMenu_KaniHyouji
        '
        Me.ContextMenu_KaniHyouji.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.conMenuKaniHyouji_Undo, Me.ToolStripSeparator1, Me.conMenuKaniHyouji_Cut, Me.conMenuKaniHyouji_Copy, Me.conMenuKaniHyouji_Paste, Me.conMenuKaniHyouji_Delete, Me.ToolStripSeparator2, Me.conMenuKaniHyouji_SelectAll})
        Me.ContextMenu_KaniHyouji.Name = "ContextMenu_KaniHyouji"
        Me.ContextMenu_KaniHyouji.Size = New System.Drawing.Size(155, 148)
        '
        'conMenuKaniHyouji_Undo
        '
        Me.conMenuKaniHyouji_Undo.Name = "conMenuKaniHyouji_Undo"
        Me.conMenuKaniHyouji_Undo.Size = New System.Drawing.Size(154, 22)
        Me.conMenuKaniHyouji_Undo.Text = "元に戻す(&U)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'conMenuKaniHyouji_Cut
        '
        Me.conMenuKaniHyouji_Cut.Name = "conMenuKaniHyouji_Cut"
        Me.conMenuKaniHyouji_Cut.Size = New System.Drawing.Size(154, 22)
        Me.conMenuKaniHyouji_Cut.Text = "切り取り(&T)"
        '
        'conMenuKaniHyouji_Copy
        '
        Me.conMenuKaniHyouji_Copy.Name = "conMenuKaniHyouji_Copy"
        Me.conMenuKaniHyouji_Copy.Size = New System.Drawing.Size(154, 22)
        Me.conMenuKaniHyouji_Copy.Text = "コピー(&C)"
        '
        'conMenuKaniHyouji_Paste
        '
        Me.conMenuKaniHyouji_Paste.Name = "conMenuKaniHyouji_Paste"
        Me.conMenuKaniHyouji_Paste.Size = New System.Drawing.Size(154, 22)
        Me.conMenuKaniHyouji_Paste.Text = "貼り付け(&P)"
        '
        'conMenuKaniHyouji_Delete
        '
        Me.conMenuKaniHyouji_Delete.Name = "conMenuKaniHyouji_Delete"
        Me.conMenuKaniHyouji_Delete.Size = New System.Drawing.Size(154, 22)
        Me.conMenuKaniHyouji_Delete.Text = "削除(&D)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        'conMenuKaniHyouji_SelectAll
        '
        Me.conMenuKaniHyouji_SelectAll.Name = "conMenuKaniHyouji_SelectAll"
        Me.conMenuKaniHyouji_SelectAll.Size = New System.Drawing.Size(154, 22)
        Me.conMenuKaniHyouji_SelectAll.Text = "すべて選択(&A)"
        '
        'txtPreTitle
        '
        Me.txtPreTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPreTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPreTitle.Location = New System.Drawing.Point(0, 0)
        Me.txtPreTitle.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPreTitle.Multiline = True
        Me.txtPreTitle.Name = "txtPreTitle"
        Me.txtPreTitle.ReadOnly = True
        Me.txtPreTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPreTitle.Size = New System.Drawing.Size(360, 22)
        Me.txtPreTitle.TabIndex = 55
        Me.txtPreTitle.Text = "問題のタイトルをここに表示"
        '
        'lblTitleKanihyouji
        '
        Me.lblTitleKanihyouji.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblTitleKanihyouji.Location = New System.Drawing.Point(6, 104)
        Me.lblTitleKanihyouji.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitleKanihyouji.Name = "lblTitleKanihyouji"
        Me.lblTitleKanihyouji.Size = New System.Drawing.Size(101, 16)
        Me.lblTitleKanihyouji.TabIndex = 46
        Me.lblTitleKanihyouji.Text = "問題簡易表示"
        '
        'PanelRightTop
        '
        Me.PanelRightTop.BackgroundImage = CType(resources.GetObject("PanelRightTop.BackgroundImage"), System.Drawing.Image)
        Me.PanelRightTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelRightTop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelRightTop.Controls.Add(Me.btnListenSound)
        Me.PanelRightTop.Controls.Add(Me.btnShowPDF)
        Me.PanelRightTop.Controls.Add(Me.btnShowText)
        Me.PanelRightTop.Controls.Add(Me.btnShowWpAppAll)
        Me.PanelRightTop.Controls.Add(Me.btnShowWpApp)
        Me.PanelRightTop.Controls.Add(Me.btnShowWpAppAns)
        Me.PanelRightTop.Controls.Add(Me.btnShowWpAppExp)
        Me.PanelRightTop.Controls.Add(Me.btnShowInfo)
        Me.PanelRightTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelRightTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelRightTop.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelRightTop.Name = "PanelRightTop"
        Me.PanelRightTop.Size = New System.Drawing.Size(364, 24)
        Me.PanelRightTop.TabIndex = 3
        '
        'btnListenSound
        '
        Me.btnListenSound.BackColor = System.Drawing.Color.Transparent
        Me.btnListenSound.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnListenSound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnListenSound.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnListenSound.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnListenSound.Location = New System.Drawing.Point(0, 0)
        Me.btnListenSound.Margin = New System.Windows.Forms.Padding(2)
        Me.btnListenSound.Name = "btnListenSound"
        Me.btnListenSound.Size = New System.Drawing.Size(40, 20)
        Me.btnListenSound.TabIndex = 7
        Me.btnListenSound.UseVisualStyleBackColor = False
        Me.btnListenSound.Visible = False
        '
        'btnShowPDF
        '
        Me.btnShowPDF.BackColor = System.Drawing.Color.Transparent
        Me.btnShowPDF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowPDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowPDF.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowPDF.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowPDF.Location = New System.Drawing.Point(40, 0)
        Me.btnShowPDF.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowPDF.Name = "btnShowPDF"
        Me.btnShowPDF.Size = New System.Drawing.Size(40, 20)
        Me.btnShowPDF.TabIndex = 6
        Me.btnShowPDF.UseVisualStyleBackColor = False
        '
        'btnShowText
        '
        Me.btnShowText.BackColor = System.Drawing.Color.Transparent
        Me.btnShowText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowText.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowText.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowText.Location = New System.Drawing.Point(80, 0)
        Me.btnShowText.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowText.Name = "btnShowText"
        Me.btnShowText.Size = New System.Drawing.Size(40, 20)
        Me.btnShowText.TabIndex = 5
        Me.btnShowText.UseVisualStyleBackColor = False
        '
        'btnShowWpAppAll
        '
        Me.btnShowWpAppAll.BackColor = System.Drawing.Color.Transparent
        Me.btnShowWpAppAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowWpAppAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowWpAppAll.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowWpAppAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowWpAppAll.Location = New System.Drawing.Point(120, 0)
        Me.btnShowWpAppAll.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowWpAppAll.Name = "btnShowWpAppAll"
        Me.btnShowWpAppAll.Size = New System.Drawing.Size(50, 20)
        Me.btnShowWpAppAll.TabIndex = 3
        Me.btnShowWpAppAll.UseVisualStyleBackColor = False
        '
        'btnShowWpApp
        '
        Me.btnShowWpApp.BackColor = System.Drawing.Color.Transparent
        Me.btnShowWpApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowWpApp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowWpApp.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowWpApp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowWpApp.Location = New System.Drawing.Point(170, 0)
        Me.btnShowWpApp.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowWpApp.Name = "btnShowWpApp"
        Me.btnShowWpApp.Size = New System.Drawing.Size(50, 20)
        Me.btnShowWpApp.TabIndex = 4
        Me.btnShowWpApp.UseVisualStyleBackColor = False
        '
        'btnShowWpAppAns
        '
        Me.btnShowWpAppAns.BackColor = System.Drawing.Color.Transparent
        Me.btnShowWpAppAns.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowWpAppAns.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowWpAppAns.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowWpAppAns.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowWpAppAns.Location = New System.Drawing.Point(220, 0)
        Me.btnShowWpAppAns.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowWpAppAns.Name = "btnShowWpAppAns"
        Me.btnShowWpAppAns.Size = New System.Drawing.Size(50, 20)
        Me.btnShowWpAppAns.TabIndex = 9
        Me.btnShowWpAppAns.UseVisualStyleBackColor = False
        '
        'btnShowWpAppExp
        '
        Me.btnShowWpAppExp.BackColor = System.Drawing.Color.Transparent
        Me.btnShowWpAppExp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowWpAppExp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowWpAppExp.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowWpAppExp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowWpAppExp.Location = New System.Drawing.Point(270, 0)
        Me.btnShowWpAppExp.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowWpAppExp.Name = "btnShowWpAppExp"
        Me.btnShowWpAppExp.Size = New System.Drawing.Size(50, 20)
        Me.btnShowWpAppExp.TabIndex = 10
        Me.btnShowWpAppExp.UseVisualStyleBackColor = False
        '
        'btnShowInfo
        '
        Me.btnShowInfo.BackColor = System.Drawing.Color.Transparent
        Me.btnShowInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnShowInfo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowInfo.Location = New System.Drawing.Point(320, 0)
        Me.btnShowInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowInfo.Name = "btnShowInfo"
        Me.btnShowInfo.Size = New System.Drawing.Size(40, 20)
        Me.btnShowInfo.TabIndex = 11
        Me.btnShowInfo.UseVisualStyleBackColor = False
        '
        'imgLockText
        '
        Me.imgLockText.ImageStream = CType(resources.GetObject("imgLockText.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgLockText.TransparentColor = System.Drawing.Color.Transparent
        Me.imgLockText.Images.SetKeyName(0, "")
        Me.imgLockText.Images.SetKeyName(1, "")
        '
        'imgSizeKaniHyouji
        '
        Me.imgSizeKaniHyouji.ImageStream = CType(resources.GetObject("imgSizeKaniHyouji.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgSizeKaniHyouji.TransparentColor = System.Drawing.Color.Transparent
        Me.imgSizeKaniHyouji.Images.SetKeyName(0, "")
        Me.imgSizeKaniHyouji.Images.SetKeyName(1, "")
        '
        'imgListenSound
        '
        Me.imgListenSound.ImageStream = CType(resources.GetObject("imgListenSound.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListenSound.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListenSound.Images.SetKeyName(0, "")
        Me.imgListenSound.Images.SetKeyName(1, "")
        '
        'imgShowPDF
        '
        Me.imgShowPDF.ImageStream = CType(resources.GetObject("imgShowPDF.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowPDF.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowPDF.Images.SetKeyName(0, "")
        Me.imgShowPDF.Images.SetKeyName(1, "")
        '
        'imgShowText
        '
        Me.imgShowText.ImageStream = CType(resources.GetObject("imgShowText.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowText.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowText.Images.SetKeyName(0, "")
        Me.imgShowText.Images.SetKeyName(1, "")
        '
        'imgShowWpAppAll
        '
        Me.imgShowWpAppAll.ImageStream = CType(resources.GetObject("imgShowWpAppAll.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowWpAppAll.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowWpAppAll.Images.SetKeyName(0, "")
        Me.imgShowWpAppAll.Images.SetKeyName(1, "")
        '
        'imgShowWpApp
        '
        Me.imgShowWpApp.ImageStream = CType(resources.GetObject("imgShowWpApp.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowWpApp.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowWpApp.Images.SetKeyName(0, "")
        Me.imgShowWpApp.Images.SetKeyName(1, "")
        '
        'imgShowWpAppAns
        '
        Me.imgShowWpAppAns.ImageStream = CType(resources.GetObject("imgShowWpAppAns.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowWpAppAns.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowWpAppAns.Images.SetKeyName(0, "")
        Me.imgShowWpAppAns.Images.SetKeyName(1, "")
        '
        'imgShowWpAppExp
        '
        Me.imgShowWpAppExp.ImageStream = CType(resources.GetObject("imgShowWpAppExp.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowWpAppExp.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowWpAppExp.Images.SetKeyName(0, "")
        Me.imgShowWpAppExp.Images.SetKeyName(1, "")
        '
        'imgShowInfo
        '
        Me.imgShowInfo.ImageStream = CType(resources.GetObject("imgShowInfo.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgShowInfo.TransparentColor = System.Drawing.Color.Transparent
        Me.imgShowInfo.Images.SetKeyName(0, "")
        Me.imgShowInfo.Images.SetKeyName(1, "")
        '
        'PanelMid
        '
        Me.PanelMid.Controls.Add(Me.PanelMidBtm)
        Me.PanelMid.Controls.Add(Me.splMidMid)
        Me.PanelMid.Controls.Add(Me.PanelMidTop)
        Me.PanelMid.Controls.Add(Me.PanelPreviewControl)
        Me.PanelMid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMid.Location = New System.Drawing.Point(228, 1)
        Me.PanelMid.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelMid.Name = "PanelMid"
        Me.PanelMid.Size = New System.Drawing.Size(559, 642)
        Me.PanelMid.TabIndex = 8
        '
        'PanelMidBtm
        '
        Me.PanelMidBtm.Controls.Add(Me.grdWel)
        Me.PanelMidBtm.Controls.Add(Me.PanelWel)
        Me.PanelMidBtm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMidBtm.Location = New System.Drawing.Point(0, 434)
        Me.PanelMidBtm.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelMidBtm.Name = "PanelMidBtm"
        Me.PanelMidBtm.Size = New System.Drawing.Size(547, 208)
        Me.PanelMidBtm.TabIndex = 2
        '
        'grdWel
        '
        Me.grdWel.AllowDrop = True
        Me.grdWel.AllowSorting = False
        Me.grdWel.CaptionBackColor = System.Drawing.SystemColors.AppWorkspace
        Me.grdWel.ContextMenu = Me.ContextMenu_Wel
        Me.grdWel.DataMember = ""
        Me.grdWel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdWel.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdWel.Location = New System.Drawing.Point(0, 24)
        Me.grdWel.Margin = New System.Windows.Forms.Padding(2)
        Me.grdWel.Name = "grdWel"
        Me.grdWel.ReadOnly = True
        Me.grdWel.Size = New System.Drawing.Size(547, 184)
        Me.grdWel.TabIndex = 2
        '
        'ContextMenu_Wel
        '
        Me.ContextMenu_Wel.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.conMenuWel_TrayDel, Me.conMenuWel_PDF, Me.conMenuWel_Text, Me.conMenuWel_WpAll, Me.conMenuWel_WpTan, Me.conMenuWel_WpAns, Me.conMenuWel_WpExp, Me.conMenuWel_Info, Me.conMenuWel_AllCheckOn, Me.conMenuWel_AllCheckOff})
        '
        'conMenuWel_TrayDel
        '
        Me.conMenuWel_TrayDel.Index = 0
        Me.conMenuWel_TrayDel.Text = "トレイから削除(&D)"
        Me.conMenuWel_TrayDel.Visible = False
        '
        'conMenuWel_PDF
        '
        Me.conMenuWel_PDF.Index = 1
        Me.conMenuWel_PDF.Text = "PDF表示(&P)"
        '
        'conMenuWel_Text
        '
        Me.conMenuWel_Text.Index = 2
        Me.conMenuWel_Text.Text = "テキスト表示(&T)"
        '
        'conMenuWel_WpAll
        '
        Me.conMenuWel_WpAll.Index = 3
        Me.conMenuWel_WpAll.Text = "ワープロ全問表示(&A)"
        '
        'conMenuWel_WpTan
        '
        Me.conMenuWel_WpTan.Index = 4
        Me.conMenuWel_WpTan.Text = "ワープロ単問表示(&S)"
        '
        'conMenuWel_WpAns
        '
        Me.conMenuWel_WpAns.Index = 5
        Me.conMenuWel_WpAns.Text = "ワープロ解答表示(&K)"
        '
        'conMenuWel_WpExp
        '
        Me.conMenuWel_WpExp.Index = 6
        Me.conMenuWel_WpExp.Text = "ワープロ解説表示(&C)"
        '
        'conMenuWel_Info
        '
        Me.conMenuWel_Info.Index = 7
        Me.conMenuWel_Info.Text = "情報表示(&I)"
        '
        'conMenuWel_AllCheckOn
        '
        Me.conMenuWel_AllCheckOn.Index = 8
        Me.conMenuWel_AllCheckOn.Text = "すべてチェックオン"
        '
        'conMenuWel_AllCheckOff
        '
        Me.conMenuWel_AllCheckOff.Index = 9
        Me.conMenuWel_AllCheckOff.Text = "すべてチェックオフ"
        '
        'PanelWel
        '
        Me.PanelWel.BackgroundImage = CType(resources.GetObject("PanelWel.BackgroundImage"), System.Drawing.Image)
        Me.PanelWel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelWel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelWel.Controls.Add(Me.PictureBox1)
        Me.PanelWel.Controls.Add(Me.btnUp)
        Me.PanelWel.Controls.Add(Me.btnDown)
        Me.PanelWel.Controls.Add(Me.btnMakeTest)
        Me.PanelWel.Controls.Add(Me.btnWelClear)
        Me.PanelWel.Controls.Add(Me.txtDummy)
        Me.PanelWel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelWel.Location = New System.Drawing.Point(0, 0)
        Me.PanelWel.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelWel.Name = "PanelWel"
        Me.PanelWel.Size = New System.Drawing.Size(547, 24)
        Me.PanelWel.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(8, 1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(84, 18)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.Transparent
        Me.btnUp.BackgroundImage = CType(resources.GetObject("btnUp.BackgroundImage"), System.Drawing.Image)
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Location = New System.Drawing.Point(343, 0)
        Me.btnUp.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(20, 20)
        Me.btnUp.TabIndex = 8
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.Color.Transparent
        Me.btnDown.BackgroundImage = CType(resources.GetObject("btnDown.BackgroundImage"), System.Drawing.Image)
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Location = New System.Drawing.Point(363, 0)
        Me.btnDown.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(20, 20)
        Me.btnDown.TabIndex = 7
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnMakeTest
        '
        Me.btnMakeTest.BackColor = System.Drawing.Color.Transparent
        Me.btnMakeTest.BackgroundImage = CType(resources.GetObject("btnMakeTest.BackgroundImage"), System.Drawing.Image)
        Me.btnMakeTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMakeTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMakeTest.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMakeTest.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMakeTest.Location = New System.Drawing.Point(383, 0)
        Me.btnMakeTest.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMakeTest.Name = "btnMakeTest"
        Me.btnMakeTest.Size = New System.Drawing.Size(80, 20)
        Me.btnMakeTest.TabIndex = 6
        Me.btnMakeTest.UseVisualStyleBackColor = False
        '
        'btnWelClear
        '
        Me.btnWelClear.BackColor = System.Drawing.Color.Transparent
        Me.btnWelClear.BackgroundImage = CType(resources.GetObject("btnWelClear.BackgroundImage"), System.Drawing.Image)
        Me.btnWelClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWelClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWelClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnWelClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnWelClear.Location = New System.Drawing.Point(463, 0)
        Me.btnWelClear.Margin = New System.Windows.Forms.Padding(2)
        Me.btnWelClear.Name = "btnWelClear"
        Me.btnWelClear.Size = New System.Drawing.Size(80, 20)
        Me.btnWelClear.TabIndex = 5
        Me.btnWelClear.UseVisualStyleBackColor = False
        '
        'txtDummy
        '
        Me.txtDummy.Location = New System.Drawing.Point(68, 136)
        Me.txtDummy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDummy.Name = "txtDummy"
        Me.txtDummy.Size = New System.Drawing.Size(1, 19)
        Me.txtDummy.TabIndex = 2
        '
        'splMidMid
        '
        Me.splMidMid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.splMidMid.Dock = System.Windows.Forms.DockStyle.Top
        Me.splMidMid.Location = New System.Drawing.Point(0, 432)
        Me.splMidMid.Margin = New System.Windows.Forms.Padding(2)
        Me.splMidMid.Name = "splMidMid"
        Me.splMidMid.Size = New System.Drawing.Size(547, 2)
        Me.splMidMid.TabIndex = 1
        Me.splMidMid.TabStop = False
        '
        'PanelMidTop
        '
        Me.PanelMidTop.Controls.Add(Me.grdResult)
        Me.PanelMidTop.Controls.Add(Me.PanelResult)
        Me.PanelMidTop.Controls.Add(Me.splMidTop)
        Me.PanelMidTop.Controls.Add(Me.PanelRecord)
        Me.PanelMidTop.Controls.Add(Me.PanelSearchTreeBase)
        Me.PanelMidTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelMidTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelMidTop.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelMidTop.Name = "PanelMidTop"
        Me.PanelMidTop.Size = New System.Drawing.Size(547, 432)
        Me.PanelMidTop.TabIndex = 0
        '
        'grdResult
        '
        Me.grdResult.ContextMenu = Me.ContextMenu_Result
        Me.grdResult.DataMember = ""
        Me.grdResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdResult.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdResult.Location = New System.Drawing.Point(0, 76)
        Me.grdResult.Margin = New System.Windows.Forms.Padding(2)
        Me.grdResult.Name = "grdResult"
        Me.grdResult.ReadOnly = True
        Me.grdResult.Size = New System.Drawing.Size(547, 331)
        Me.grdResult.TabIndex = 4
        '
        'ContextMenu_Result
        '
        Me.ContextMenu_Result.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.conMenuResult_TrayIn, Me.conMenuResult_CheckOn, Me.conMenuResult_CheckOff, Me.conMenuResult_PDF, Me.conMenuResult_Text, Me.conMenuResult_WpAll, Me.conMenuResult_WpTan, Me.conMenuResult_WpAns, Me.conMenuResult_WpExp, Me.conMenuResult_Info, Me.conMenuResult_AllCheckOn, Me.conMenuResult_AllCheckOff})
        '
        'conMenuResult_TrayIn
        '
        Me.conMenuResult_TrayIn.Index = 0
        Me.conMenuResult_TrayIn.Text = "トレイに入れる(&I)"
        '
        'conMenuResult_CheckOn
        '
        Me.conMenuResult_CheckOn.Index = 1
        Me.conMenuResult_CheckOn.Text = "チェックオン(&N)"
        '
        'conMenuResult_CheckOff
        '
        Me.conMenuResult_CheckOff.Index = 2
        Me.conMenuResult_CheckOff.Text = "チェックオフ(&F)"
        '
        'conMenuResult_PDF
        '
        Me.conMenuResult_PDF.Index = 3
        Me.conMenuResult_PDF.Text = "PDF表示(&P)"
        '
        'conMenuResult_Text
        '
        Me.conMenuResult_Text.Index = 4
        Me.conMenuResult_Text.Text = "テキスト表示(&T)"
        '
        'conMenuResult_WpAll
        '
        Me.conMenuResult_WpAll.Index = 5
        Me.conMenuResult_WpAll.Text = "ワープロ全問表示(&A)"
        '
        'conMenuResult_WpTan
        '
        Me.conMenuResult_WpTan.Index = 6
        Me.conMenuResult_WpTan.Text = "ワープロ単問表示(&S)"
        '
        'conMenuResult_WpAns
        '
        Me.conMenuResult_WpAns.Index = 7
        Me.conMenuResult_WpAns.Text = "ワープロ解答表示(&K)"
        '
        'conMenuResult_WpExp
        '
        Me.conMenuResult_WpExp.Index = 8
        Me.conMenuResult_WpExp.Text = "ワープロ解説表示(&C)"
        '
        'conMenuResult_Info
        '
        Me.conMenuResult_Info.Index = 9
        Me.conMenuResult_Info.Text = "情報表示(&I)"
        '
        'conMenuResult_AllCheckOn
        '
        Me.conMenuResult_AllCheckOn.Index = 10
        Me.conMenuResult_AllCheckOn.Text = "すべてチェックオン"
        '
        'conMenuResult_AllCheckOff
        '
        Me.conMenuResult_AllCheckOff.Index = 11
        Me.conMenuResult_AllCheckOff.Text = "すべてチェックオフ"
        '
        'PanelResult
        '
        Me.PanelResult.BackgroundImage = CType(resources.GetObject("PanelResult.BackgroundImage"), System.Drawing.Image)
        Me.PanelResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelResult.Controls.Add(Me.PictureBox2)
        Me.PanelResult.Controls.Add(Me.btnExpResult)
        Me.PanelResult.Controls.Add(Me.btnPutTray)
        Me.PanelResult.Controls.Add(Me.btnAllChecked)
        Me.PanelResult.Controls.Add(Me.btnAllUnChecked)
        Me.PanelResult.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelResult.Location = New System.Drawing.Point(0, 52)
        Me.PanelResult.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelResult.Name = "PanelResult"
        Me.PanelResult.Size = New System.Drawing.Size(547, 24)
        Me.PanelResult.TabIndex = 2
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(8, 1)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(84, 18)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'btnExpResult
        '
        Me.btnExpResult.BackColor = System.Drawing.Color.Transparent
        Me.btnExpResult.BackgroundImage = CType(resources.GetObject("btnExpResult.BackgroundImage"), System.Drawing.Image)
        Me.btnExpResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExpResult.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpResult.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExpResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExpResult.ForeColor = System.Drawing.Color.Black
        Me.btnExpResult.Location = New System.Drawing.Point(263, 0)
        Me.btnExpResult.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExpResult.Name = "btnExpResult"
        Me.btnExpResult.Size = New System.Drawing.Size(40, 20)
        Me.btnExpResult.TabIndex = 11
        Me.btnExpResult.UseVisualStyleBackColor = False
        '
        'btnPutTray
        '
        Me.btnPutTray.BackColor = System.Drawing.Color.Transparent
        Me.btnPutTray.BackgroundImage = CType(resources.GetObject("btnPutTray.BackgroundImage"), System.Drawing.Image)
        Me.btnPutTray.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPutTray.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPutTray.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPutTray.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPutTray.ForeColor = System.Drawing.Color.Black
        Me.btnPutTray.Location = New System.Drawing.Point(303, 0)
        Me.btnPutTray.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPutTray.Name = "btnPutTray"
        Me.btnPutTray.Size = New System.Drawing.Size(80, 20)
        Me.btnPutTray.TabIndex = 5
        Me.btnPutTray.UseVisualStyleBackColor = False
        '
        'btnAllChecked
        '
        Me.btnAllChecked.BackColor = System.Drawing.Color.Transparent
        Me.btnAllChecked.BackgroundImage = CType(resources.GetObject("btnAllChecked.BackgroundImage"), System.Drawing.Image)
        Me.btnAllChecked.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAllChecked.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAllChecked.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnAllChecked.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAllChecked.Location = New System.Drawing.Point(383, 0)
        Me.btnAllChecked.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAllChecked.Name = "btnAllChecked"
        Me.btnAllChecked.Size = New System.Drawing.Size(80, 20)
        Me.btnAllChecked.TabIndex = 4
        Me.btnAllChecked.UseVisualStyleBackColor = False
        '
        'btnAllUnChecked
        '
        Me.btnAllUnChecked.BackColor = System.Drawing.Color.Transparent
        Me.btnAllUnChecked.BackgroundImage = CType(resources.GetObject("btnAllUnChecked.BackgroundImage"), System.Drawing.Image)
        Me.btnAllUnChecked.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAllUnChecked.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAllUnChecked.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnAllUnChecked.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAllUnChecked.Location = New System.Drawing.Point(463, 0)
        Me.btnAllUnChecked.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAllUnChecked.Name = "btnAllUnChecked"
        Me.btnAllUnChecked.Size = New System.Drawing.Size(80, 20)
        Me.btnAllUnChecked.TabIndex = 3
        Me.btnAllUnChecked.UseVisualStyleBackColor = False
        '
        'splMidTop
        '
        Me.splMidTop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.splMidTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.splMidTop.Enabled = False
        Me.splMidTop.Location = New System.Drawing.Point(0, 51)
        Me.splMidTop.Margin = New System.Windows.Forms.Padding(2)
        Me.splMidTop.Name = "splMidTop"
        Me.splMidTop.Size = New System.Drawing.Size(547, 1)
        Me.splMidTop.TabIndex = 5
        Me.splMidTop.TabStop = False
        '
        'PanelRecord
        '
        Me.PanelRecord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelRecord.Controls.Add(Me.lblRecords)
        Me.PanelRecord.Controls.Add(Me.lblPerRecords)
        Me.PanelRecord.Controls.Add(Me.btnMoveLast)
        Me.PanelRecord.Controls.Add(Me.btnMoveNext)
        Me.PanelRecord.Controls.Add(Me.txtRecCount)
        Me.PanelRecord.Controls.Add(Me.btnMovePrev)
        Me.PanelRecord.Controls.Add(Me.btnMoveFirst)
        Me.PanelRecord.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelRecord.Location = New System.Drawing.Point(0, 407)
        Me.PanelRecord.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelRecord.Name = "PanelRecord"
        Me.PanelRecord.Size = New System.Drawing.Size(547, 25)
        Me.PanelRecord.TabIndex = 3
        '
        'lblRecords
        '
        Me.lblRecords.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblRecords.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblRecords.Location = New System.Drawing.Point(189, 0)
        Me.lblRecords.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRecords.Name = "lblRecords"
        Me.lblRecords.Size = New System.Drawing.Size(50, 21)
        Me.lblRecords.TabIndex = 6
        Me.lblRecords.Text = "xxxxx"
        Me.lblRecords.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPerRecords
        '
        Me.lblPerRecords.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblPerRecords.Location = New System.Drawing.Point(168, 0)
        Me.lblPerRecords.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPerRecords.Name = "lblPerRecords"
        Me.lblPerRecords.Size = New System.Drawing.Size(21, 21)
        Me.lblPerRecords.TabIndex = 5
        Me.lblPerRecords.Text = " / "
        Me.lblPerRecords.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnMoveLast
        '
        Me.btnMoveLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMoveLast.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMoveLast.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMoveLast.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMoveLast.Location = New System.Drawing.Point(142, 0)
        Me.btnMoveLast.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMoveLast.Name = "btnMoveLast"
        Me.btnMoveLast.Size = New System.Drawing.Size(26, 21)
        Me.btnMoveLast.TabIndex = 4
        Me.btnMoveLast.Text = ">>"
        '
        'btnMoveNext
        '
        Me.btnMoveNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMoveNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMoveNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMoveNext.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMoveNext.Location = New System.Drawing.Point(116, 0)
        Me.btnMoveNext.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMoveNext.Name = "btnMoveNext"
        Me.btnMoveNext.Size = New System.Drawing.Size(26, 21)
        Me.btnMoveNext.TabIndex = 3
        Me.btnMoveNext.Text = ">"
        '
        'txtRecCount
        '
        Me.txtRecCount.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtRecCount.Location = New System.Drawing.Point(52, 0)
        Me.txtRecCount.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRecCount.Name = "txtRecCount"
        Me.txtRecCount.ReadOnly = True
        Me.txtRecCount.Size = New System.Drawing.Size(64, 19)
        Me.txtRecCount.TabIndex = 2
        Me.txtRecCount.Text = "38"
        Me.txtRecCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnMovePrev
        '
        Me.btnMovePrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMovePrev.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMovePrev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMovePrev.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePrev.Location = New System.Drawing.Point(26, 0)
        Me.btnMovePrev.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMovePrev.Name = "btnMovePrev"
        Me.btnMovePrev.Size = New System.Drawing.Size(26, 21)
        Me.btnMovePrev.TabIndex = 1
        Me.btnMovePrev.Text = "<"
        '
        'btnMoveFirst
        '
        Me.btnMoveFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMoveFirst.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMoveFirst.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMoveFirst.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMoveFirst.Location = New System.Drawing.Point(0, 0)
        Me.btnMoveFirst.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMoveFirst.Name = "btnMoveFirst"
    End Sub

End Class
