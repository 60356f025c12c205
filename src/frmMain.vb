Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '変更するには、Windows フォーム デザイナを使用します。  
    'コード エディタを使って、変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("コード/年度/大学")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("コード/年度/大学")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("日付", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("コード/年度/大学")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("コード/年度/大学")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("日付", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("履歴", New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode6})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuFOpenPDF = New System.Windows.Forms.MenuItem
        Me.MenuFOpenWord = New System.Windows.Forms.MenuItem
        Me.MenuFOpenIchitaro = New System.Windows.Forms.MenuItem
        Me.MenuFOpenText = New System.Windows.Forms.MenuItem
        Me.MenuFOpenLib = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuExit = New System.Windows.Forms.MenuItem
        Me.MenuView = New System.Windows.Forms.MenuItem
        Me.MenuEOpenSound = New System.Windows.Forms.MenuItem
        Me.MenuEEditPDF = New System.Windows.Forms.MenuItem
        Me.MenuEEditText = New System.Windows.Forms.MenuItem
        Me.MenuEEditDoc = New System.Windows.Forms.MenuItem
        Me.MenuEEditDocTan = New System.Windows.Forms.MenuItem
        Me.MenuEEditAns = New System.Windows.Forms.MenuItem
        Me.MenuEEditExp = New System.Windows.Forms.MenuItem
        Me.MenuEEditInfo = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuEPreview = New System.Windows.Forms.MenuItem
        Me.MenuEMaxMin = New System.Windows.Forms.MenuItem
        Me.MenuTool = New System.Windows.Forms.MenuItem
        Me.MenuTMakeTest = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuTInstData = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuTHistoryImp = New System.Windows.Forms.MenuItem
        Me.MenuTHistoryExp = New System.Windows.Forms.MenuItem
        Me.MenuTResultExp = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuTOption = New System.Windows.Forms.MenuItem
        Me.MenuHelp = New System.Windows.Forms.MenuItem
        Me.MenuHAtFirst = New System.Windows.Forms.MenuItem
        Me.MenuHTut = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuHPDFManual = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuHSupport = New System.Windows.Forms.MenuItem
        Me.MenuHSoftwareRegist = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuHSystemInfo = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuHVersion = New System.Windows.Forms.MenuItem
        Me.PanelToolBar = New System.Windows.Forms.Panel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.PanelLeft = New System.Windows.Forms.Panel
        Me.PanelLeftBtm = New System.Windows.Forms.Panel
        Me.tvHistory = New System.Windows.Forms.TreeView
        Me.ContextMenu_TreeView = New System.Windows.Forms.ContextMenu
        Me.conMenuTrVw_Kakunou = New System.Windows.Forms.MenuItem
        Me.conMenuTrVw_DeleteNode = New System.Windows.Forms.MenuItem
        Me.conMenuTrVw_NameChg = New System.Windows.Forms.MenuItem
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.btnInpHistry = New System.Windows.Forms.Button
        Me.btnExpHistry = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TabCtrKensakuJoken = New System.Windows.Forms.TabControl
        Me.modeKihon = New System.Windows.Forms.TabPage
        Me.btnJKKatei3 = New System.Windows.Forms.Button
        Me.btnJKKamoku4 = New System.Windows.Forms.Button
        Me.btnJKKamoku2 = New System.Windows.Forms.Button
        Me.btnJKKamoku3 = New System.Windows.Forms.Button
        Me.btnJKKamoku1 = New System.Windows.Forms.Button
        Me.lblJKKamoku = New System.Windows.Forms.Label
        Me.btnJKMemo2 = New System.Windows.Forms.Button
        Me.btnJKMemo1 = New System.Windows.Forms.Button
        Me.lblJKMemo = New System.Windows.Forms.Label
        Me.btnJKShiken2 = New System.Windows.Forms.Button
        Me.btnJKShiken1 = New System.Windows.Forms.Button
        Me.lblJKShiken = New System.Windows.Forms.Label
        Me.btnJKKatei2 = New System.Windows.Forms.Button
        Me.btnJKKatei1 = New System.Windows.Forms.Button
        Me.lblJKKatei = New System.Windows.Forms.Label
        Me.modeNendo = New System.Windows.Forms.TabPage
        Me.chkJKNendo2013 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2012 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2011 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2010 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2009 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2008 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2007 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2006 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1987 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1988 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1989 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1990 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1991 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1992 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1993 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1994 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1995 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1996 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1997 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1998 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo1999 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2000 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2001 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2002 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2003 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2004 = New System.Windows.Forms.CheckBox
        Me.chkJKNendo2005 = New System.Windows.Forms.CheckBox
        Me.btnJKNendoExec = New System.Windows.Forms.Button
        Me.btnJKNendoAllOff = New System.Windows.Forms.Button
        Me.btnJKNendoAllOn = New System.Windows.Forms.Button
        Me.modeFreeWord = New System.Windows.Forms.TabPage
        Me.lblFreeWord = New System.Windows.Forms.Label
        Me.btnGoHelp = New System.Windows.Forms.Button
        Me.cboFreeWord = New System.Windows.Forms.ComboBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.gboxListJunjo = New System.Windows.Forms.GroupBox
        Me.rdo50OnJun = New System.Windows.Forms.RadioButton
        Me.rdoHidukeJun = New System.Windows.Forms.RadioButton
        Me.gboxKensakuTaisyou = New System.Windows.Forms.GroupBox
        Me.rdoBunrui = New System.Windows.Forms.RadioButton
        Me.rdoMondai = New System.Windows.Forms.RadioButton
        Me.rdoMemo = New System.Windows.Forms.RadioButton
        Me.modeOldKatei = New System.Windows.Forms.TabPage
        Me.lblMondaiNaiyouTips = New System.Windows.Forms.Label
        Me.lboxJKDaibunrui = New System.Windows.Forms.ListBox
        Me.lboxJKCyubunrui = New System.Windows.Forms.ListBox
        Me.lboxJKSyoubunrui = New System.Windows.Forms.ListBox
        Me.lblJKMondaiNaiyouNot = New System.Windows.Forms.Label
        Me.chkJKMondaiNaiyouNot = New System.Windows.Forms.CheckBox
        Me.btnJKMondaiNaiyoExec = New System.Windows.Forms.Button
        Me.cmbJKShobunrui = New System.Windows.Forms.ComboBox
        Me.lblJKShobunrui = New System.Windows.Forms.Label
        Me.cmbJKChubunrui = New System.Windows.Forms.ComboBox
        Me.lblJKChubunrui = New System.Windows.Forms.Label
        Me.cmbJKDaibunrui = New System.Windows.Forms.ComboBox
        Me.lblJKDaibunrui = New System.Windows.Forms.Label
        Me.modeNewKatei = New System.Windows.Forms.TabPage
        Me.lboxJKNewMondai = New System.Windows.Forms.ListBox
        Me.lblNewMondaiNaiyouTips = New System.Windows.Forms.Label
        Me.lblJKNewMondaiNaiyouNot = New System.Windows.Forms.Label
        Me.chkJKNewMondaiNaiyouNot = New System.Windows.Forms.CheckBox
        Me.btnJKNewMondaiNaiyoExec = New System.Windows.Forms.Button
        Me.gboxKamoku = New System.Windows.Forms.GroupBox
        Me.rdoJKKamoku5 = New System.Windows.Forms.RadioButton
        Me.rdoJKKamoku4 = New System.Windows.Forms.RadioButton
        Me.rdoJKKamoku3 = New System.Windows.Forms.RadioButton
        Me.rdoJKKamoku2 = New System.Windows.Forms.RadioButton
        Me.rdoJKKamoku1 = New System.Windows.Forms.RadioButton
        Me.modeSakuin = New System.Windows.Forms.TabPage
        Me.btnJKSakuinExec = New System.Windows.Forms.Button
        Me.lboxJKSakuin = New System.Windows.Forms.ListBox
        Me.lblSakuin = New System.Windows.Forms.Label
        Me.pnlSakuin = New System.Windows.Forms.Panel
        Me.btnSakuinWn = New System.Windows.Forms.Button
        Me.btnSakuinWo = New System.Windows.Forms.Button
        Me.btnSakuinWa = New System.Windows.Forms.Button
        Me.btnSakuinRo = New System.Windows.Forms.Button
        Me.btnSakuinRe = New System.Windows.Forms.Button
        Me.btnSakuinRu = New System.Windows.Forms.Button
        Me.btnSakuinRi = New System.Windows.Forms.Button
        Me.btnSakuinRa = New System.Windows.Forms.Button
        Me.btnSakuinYo = New System.Windows.Forms.Button
        Me.btnSakuinYu = New System.Windows.Forms.Button
        Me.btnSakuinYa = New System.Windows.Forms.Button
        Me.btnSakuinMo = New System.Windows.Forms.Button
        Me.btnSakuinMe = New System.Windows.Forms.Button
        Me.btnSakuinMu = New System.Windows.Forms.Button
        Me.btnSakuinMi = New System.Windows.Forms.Button
        Me.btnSakuinMa = New System.Windows.Forms.Button
        Me.btnSakuinHo = New System.Windows.Forms.Button
        Me.btnSakuinHe = New System.Windows.Forms.Button
        Me.btnSakuinHu = New System.Windows.Forms.Button
        Me.btnSakuinHi = New System.Windows.Forms.Button
        Me.btnSakuinHa = New System.Windows.Forms.Button
        Me.btnSakuinNo = New System.Windows.Forms.Button
        Me.btnSakuinNe = New System.Windows.Forms.Button
        Me.btnSakuinNu = New System.Windows.Forms.Button
        Me.btnSakuinNi = New System.Windows.Forms.Button
        Me.btnSakuinNa = New System.Windows.Forms.Button
        Me.btnSakuinTo = New System.Windows.Forms.Button
        Me.btnSakuinTe = New System.Windows.Forms.Button
        Me.btnSakuinTu = New System.Windows.Forms.Button
        Me.btnSakuinTi = New System.Windows.Forms.Button
        Me.btnSakuinTa = New System.Windows.Forms.Button
        Me.btnSakuinSo = New System.Windows.Forms.Button
        Me.btnSakuinSe = New System.Windows.Forms.Button
        Me.btnSakuinSu = New System.Windows.Forms.Button
        Me.btnSakuinSi = New System.Windows.Forms.Button
        Me.btnSakuinSa = New System.Windows.Forms.Button
        Me.btnSakuinKo = New System.Windows.Forms.Button
        Me.btnSakuinKe = New System.Windows.Forms.Button
        Me.btnSakuinKu = New System.Windows.Forms.Button
        Me.btnSakuinKi = New System.Windows.Forms.Button
        Me.btnSakuinKa = New System.Windows.Forms.Button
        Me.btnSakuinO = New System.Windows.Forms.Button
        Me.btnSakuinE = New System.Windows.Forms.Button
        Me.btnSakuinU = New System.Windows.Forms.Button
        Me.btnSakuinI = New System.Windows.Forms.Button
        Me.btnSakuinA = New System.Windows.Forms.Button
        Me.splLeftMid = New System.Windows.Forms.Splitter
        Me.PanelLeftTop = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btnJKBack2 = New System.Windows.Forms.Button
        Me.btnClearJoken2 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.splLeft = New System.Windows.Forms.Splitter
        Me.PanelRight = New System.Windows.Forms.Panel
        Me.PanelRightBtm = New System.Windows.Forms.Panel
        Me.btnLockKaniHyouji = New System.Windows.Forms.Button
        Me.btnSizeKaniHyouji = New System.Windows.Forms.Button
        Me.TabCtrPreview = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lblMdsiBunruiN3 = New System.Windows.Forms.Label
        Me.txtBunruiN2 = New System.Windows.Forms.TextBox
        Me.lblMdsiBunruiN2 = New System.Windows.Forms.Label
        Me.lblMdsiBunruiN5 = New System.Windows.Forms.Label
        Me.txtBunruiN1 = New System.Windows.Forms.TextBox
        Me.lblMdsiBunruiN1 = New System.Windows.Forms.Label
        Me.txtBunruiN5 = New System.Windows.Forms.TextBox
        Me.txtBunruiN4 = New System.Windows.Forms.TextBox
        Me.txtBunruiN3 = New System.Windows.Forms.TextBox
        Me.lblMdsiBunruiN4 = New System.Windows.Forms.Label
        Me.btnLockBikou = New System.Windows.Forms.Button
        Me.lblMdsiBunrui3 = New System.Windows.Forms.Label
        Me.txtBunrui2 = New System.Windows.Forms.TextBox
        Me.lblMdsiBunrui2 = New System.Windows.Forms.Label
        Me.lblMdsiBunrui5 = New System.Windows.Forms.Label
        Me.txtBunrui1 = New System.Windows.Forms.TextBox
        Me.lblMdsiBunrui1 = New System.Windows.Forms.Label
        Me.txtBunrui5 = New System.Windows.Forms.TextBox
        Me.txtBunrui4 = New System.Windows.Forms.TextBox
        Me.txtBunrui3 = New System.Windows.Forms.TextBox
        Me.lblMdsiBunrui4 = New System.Windows.Forms.Label
        Me.txtBikou = New System.Windows.Forms.TextBox
        Me.lblBikou = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.btnLockMemo = New System.Windows.Forms.Button
        Me.lblCopyright2 = New System.Windows.Forms.Label
        Me.txtMemo = New System.Windows.Forms.TextBox
        Me.lblMemo = New System.Windows.Forms.Label
        Me.lblTitleSetsumon = New System.Windows.Forms.Label
        Me.lblTitleMondaiNaiyou = New System.Windows.Forms.Label
        Me.lblTitleFileNo = New System.Windows.Forms.Label
        Me.txtFileNo = New System.Windows.Forms.TextBox
        Me.txtSetsumon = New System.Windows.Forms.TextBox
        Me.txtMondaiNaiyou = New System.Windows.Forms.TextBox
        Me.txtKaniHyouji = New RichTextBoxExLib.clsRichTextBoxEx
        Me.ContextMenu_KaniHyouji = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.conMenuKaniHyouji_Undo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.conMenuKaniHyouji_Cut = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuKaniHyouji_Copy = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuKaniHyouji_Paste = New System.Windows.Forms.ToolStripMenuItem
        Me.conMenuKaniHyouji_Delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.conMenuKaniHyouji_SelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.txtPreTitle = New System.Windows.Forms.TextBox
        Me.lblTitleKanihyouji = New System.Windows.Forms.Label
        Me.PanelRightTop = New System.Windows.Forms.Panel
        Me.btnListenSound = New System.Windows.Forms.Button
        Me.btnShowPDF = New System.Windows.Forms.Button
        Me.btnShowText = New System.Windows.Forms.Button
        Me.btnShowWpAppAll = New System.Windows.Forms.Button
        Me.btnShowWpApp = New System.Windows.Forms.Button
        Me.btnShowWpAppAns = New System.Windows.Forms.Button
        Me.btnShowWpAppExp = New System.Windows.Forms.Button
        Me.btnShowInfo = New System.Windows.Forms.Button
        Me.imgLockText = New System.Windows.Forms.ImageList(Me.components)
        Me.imgSizeKaniHyouji = New System.Windows.Forms.ImageList(Me.components)
        Me.imgListenSound = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowPDF = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowText = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowWpAppAll = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowWpApp = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowWpAppAns = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowWpAppExp = New System.Windows.Forms.ImageList(Me.components)
        Me.imgShowInfo = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelMid = New System.Windows.Forms.Panel
        Me.PanelMidBtm = New System.Windows.Forms.Panel
        Me.grdWel = New DataGridExLib.clsDataGridEx
        Me.ContextMenu_Wel = New System.Windows.Forms.ContextMenu
        Me.conMenuWel_TrayDel = New System.Windows.Forms.MenuItem
        Me.conMenuWel_PDF = New System.Windows.Forms.MenuItem
        Me.conMenuWel_Text = New System.Windows.Forms.MenuItem
        Me.conMenuWel_WpAll = New System.Windows.Forms.MenuItem
        Me.conMenuWel_WpTan = New System.Windows.Forms.MenuItem
        Me.conMenuWel_WpAns = New System.Windows.Forms.MenuItem
        Me.conMenuWel_WpExp = New System.Windows.Forms.MenuItem
        Me.conMenuWel_Info = New System.Windows.Forms.MenuItem
        Me.conMenuWel_AllCheckOn = New System.Windows.Forms.MenuItem
        Me.conMenuWel_AllCheckOff = New System.Windows.Forms.MenuItem
        Me.PanelWel = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.btnMakeTest = New System.Windows.Forms.Button
        Me.btnWelClear = New System.Windows.Forms.Button
        Me.txtDummy = New System.Windows.Forms.TextBox
        Me.splMidMid = New System.Windows.Forms.Splitter
        Me.PanelMidTop = New System.Windows.Forms.Panel
        Me.grdResult = New DataGridExLib.clsDataGridEx
        Me.ContextMenu_Result = New System.Windows.Forms.ContextMenu
        Me.conMenuResult_TrayIn = New System.Windows.Forms.MenuItem
        Me.conMenuResult_CheckOn = New System.Windows.Forms.MenuItem
        Me.conMenuResult_CheckOff = New System.Windows.Forms.MenuItem
        Me.conMenuResult_PDF = New System.Windows.Forms.MenuItem
        Me.conMenuResult_Text = New System.Windows.Forms.MenuItem
        Me.conMenuResult_WpAll = New System.Windows.Forms.MenuItem
        Me.conMenuResult_WpTan = New System.Windows.Forms.MenuItem
        Me.conMenuResult_WpAns = New System.Windows.Forms.MenuItem
        Me.conMenuResult_WpExp = New System.Windows.Forms.MenuItem
        Me.conMenuResult_Info = New System.Windows.Forms.MenuItem
        Me.conMenuResult_AllCheckOn = New System.Windows.Forms.MenuItem
        Me.conMenuResult_AllCheckOff = New System.Windows.Forms.MenuItem
        Me.PanelResult = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnExpResult = New System.Windows.Forms.Button
        Me.btnPutTray = New System.Windows.Forms.Button
        Me.btnAllChecked = New System.Windows.Forms.Button
        Me.btnAllUnChecked = New System.Windows.Forms.Button
        Me.splMidTop = New System.Windows.Forms.Splitter
        Me.PanelRecord = New System.Windows.Forms.Panel
        Me.lblRecords = New System.Windows.Forms.Label
        Me.lblPerRecords = New System.Windows.Forms.Label
        Me.btnMoveLast = New System.Windows.Forms.Button
        Me.btnMoveNext = New System.Windows.Forms.Button
        Me.txtRecCount = New System.Windows.Forms.TextBox
        Me.btnMovePrev = New System.Windows.Forms.Button
        Me.btnMoveFirst = New System.Windows.Forms.Button
        Me.PanelSearchTreeBase = New System.Windows.Forms.Panel
        Me.PanelSTBottom = New System.Windows.Forms.Panel
        Me.grdSearchTree = New SearchTreeLib.SearchTree
        Me.PanelSTTop = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.btnJKBack = New System.Windows.Forms.Button
        Me.btnJKForward = New System.Windows.Forms.Button
        Me.btnClearJoken = New System.Windows.Forms.Button
        Me.PanelPreviewControl = New System.Windows.Forms.Panel
        Me.btnPreviewControl = New System.Windows.Forms.Button
        Me.imgPreviewControl = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Timers.Timer
        Me.ToolTipBunrui = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelLeft.SuspendLayout()
        Me.PanelLeftBtm.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrKensakuJoken.SuspendLayout()
        Me.modeKihon.SuspendLayout()
        Me.modeNendo.SuspendLayout()
        Me.modeFreeWord.SuspendLayout()
        Me.gboxListJunjo.SuspendLayout()
        Me.gboxKensakuTaisyou.SuspendLayout()
        Me.modeOldKatei.SuspendLayout()
        Me.modeNewKatei.SuspendLayout()
        Me.gboxKamoku.SuspendLayout()
        Me.modeSakuin.SuspendLayout()
        Me.pnlSakuin.SuspendLayout()
        Me.PanelLeftTop.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRight.SuspendLayout()
        Me.PanelRightBtm.SuspendLayout()
        Me.TabCtrPreview.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.ContextMenu_KaniHyouji.SuspendLayout()
        Me.PanelRightTop.SuspendLayout()
        Me.PanelMid.SuspendLayout()
        Me.PanelMidBtm.SuspendLayout()
        CType(Me.grdWel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMidTop.SuspendLayout()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelResult.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRecord.SuspendLayout()
        Me.PanelSearchTreeBase.SuspendLayout()
        Me.PanelSTBottom.SuspendLayout()
        CType(Me.grdSearchTree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSTTop.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPreviewControl.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuView, Me.MenuTool, Me.MenuHelp})
        '
        'MenuFile
        '
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFOpenPDF, Me.MenuFOpenWord, Me.MenuFOpenIchitaro, Me.MenuFOpenText, Me.MenuFOpenLib, Me.MenuItem29, Me.MenuExit})
        Me.MenuFile.Text = "ファイル(&F)"
        '
        'MenuFOpenPDF
        '
        Me.MenuFOpenPDF.Index = 0
        Me.MenuFOpenPDF.Text = "PDFを開く(&P)"
        '
        'MenuFOpenWord
        '
        Me.MenuFOpenWord.Index = 1
        Me.MenuFOpenWord.Text = "Wordを開く(&W)"
        '
        'MenuFOpenIchitaro
        '
        Me.MenuFOpenIchitaro.Index = 2
        Me.MenuFOpenIchitaro.Text = "一太郎を開く(&I)"
        '
        'MenuFOpenText
        '
        Me.MenuFOpenText.Index = 3
        Me.MenuFOpenText.Text = "テキストを開く(&T)"
        '
        'MenuFOpenLib
        '
        Me.MenuFOpenLib.Index = 4
        Me.MenuFOpenLib.Text = "ライブラリを開く(&L)"
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 5
        Me.MenuItem29.Text = "-"
        '
        'MenuExit
        '
        Me.MenuExit.Index = 6
        Me.MenuExit.Text = "終了(&X)"
        '
        'MenuView
        '
        Me.MenuView.Index = 1
        Me.MenuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuEOpenSound, Me.MenuEEditPDF, Me.MenuEEditText, Me.MenuEEditDoc, Me.MenuEEditDocTan, Me.MenuEEditAns, Me.MenuEEditExp, Me.MenuEEditInfo, Me.MenuItem31, Me.MenuEPreview, Me.MenuEMaxMin})
        Me.MenuView.Text = "表示/編集(&E)"
        '
        'MenuEOpenSound
        '
        Me.MenuEOpenSound.Index = 0
        Me.MenuEOpenSound.Text = "音声再生(&M)"
        '
        'MenuEEditPDF
        '
        Me.MenuEEditPDF.Index = 1
        Me.MenuEEditPDF.Text = "PDF表示(&P)"
        '
        'MenuEEditText
        '
        Me.MenuEEditText.Index = 2
        Me.MenuEEditText.Text = "テキスト表示(&T)"
        '
        'MenuEEditDoc
        '
        Me.MenuEEditDoc.Index = 3
        Me.MenuEEditDoc.Text = "ワープロ全問表示(&A)"
        '
        'MenuEEditDocTan
        '
        Me.MenuEEditDocTan.Index = 4
        Me.MenuEEditDocTan.Text = "ワープロ単問表示(&S)"
        '
        'MenuEEditAns
        '
        Me.MenuEEditAns.Index = 5
        Me.MenuEEditAns.Text = "ワープロ解答表示(&K)"
        '
        'MenuEEditExp
        '
        Me.MenuEEditExp.Index = 6
        Me.MenuEEditExp.Text = "ワープロ解説表示(&C)"
        '
        'MenuEEditInfo
        '
        Me.MenuEEditInfo.Index = 7
        Me.MenuEEditInfo.Text = "分析表示(&I)"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 8
        Me.MenuItem31.Text = "-"
        '
        'MenuEPreview
        '
        Me.MenuEPreview.Index = 9
        Me.MenuEPreview.Text = "プレビュー(&V)"
        '
        'MenuEMaxMin
        '
        Me.MenuEMaxMin.Index = 10
        Me.MenuEMaxMin.Text = "簡易表示拡大縮小(&D)"
        '
        'MenuTool
        '
        Me.MenuTool.Index = 2
        Me.MenuTool.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuTMakeTest, Me.MenuItem18, Me.MenuTInstData, Me.MenuItem1, Me.MenuTHistoryImp, Me.MenuTHistoryExp, Me.MenuTResultExp, Me.MenuItem3, Me.MenuTOption})
        Me.MenuTool.Text = "ツール(&T)"
        '
        'MenuTMakeTest
        '
        Me.MenuTMakeTest.Index = 0
        Me.MenuTMakeTest.Text = "テスト作成(&M)"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 1
        Me.MenuItem18.Text = "-"
        '
        'MenuTInstData
        '
        Me.MenuTInstData.Index = 2
        Me.MenuTInstData.Text = "問題データのインストール(&C)"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Text = "-"
        '
        'MenuTHistoryImp
        '
        Me.MenuTHistoryImp.Index = 4
        Me.MenuTHistoryImp.Text = "ヒストリーのインポート"
        '
        'MenuTHistoryExp
        '
        Me.MenuTHistoryExp.Index = 5
        Me.MenuTHistoryExp.Text = "ヒストリーのエクスポート"
        '
        'MenuTResultExp
        '
        Me.MenuTResultExp.Index = 6
        Me.MenuTResultExp.Text = "検索結果のエクスポート"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 7
        Me.MenuItem3.Text = "-"
        '
        'MenuTOption
        '
        Me.MenuTOption.Index = 8
        Me.MenuTOption.Text = "オプション(&O)"
        '
        'MenuHelp
        '
        Me.MenuHelp.Index = 3
        Me.MenuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuHAtFirst, Me.MenuHTut, Me.MenuItem24, Me.MenuHPDFManual, Me.MenuItem4, Me.MenuHSupport, Me.MenuHSoftwareRegist, Me.MenuItem26, Me.MenuHSystemInfo, Me.MenuItem2, Me.MenuHVersion})
        Me.MenuHelp.Text = "ヘルプ(&H)"
        '
        'MenuHAtFirst
        '
        Me.MenuHAtFirst.Index = 0
        Me.MenuHAtFirst.Text = "はじめに(&F)"
        '
        'MenuHTut
        '
        Me.MenuHTut.Index = 1
        Me.MenuHTut.Text = "操作方法(&C)"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 2
        Me.MenuItem24.Text = "-"
        '
        'MenuHPDFManual
        '
        Me.MenuHPDFManual.Index = 3
        Me.MenuHPDFManual.Text = "PDFマニュアル(&P)"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 4
        Me.MenuItem4.Text = "-"
        '
        'MenuHSupport
        '
        Me.MenuHSupport.Index = 5
        Me.MenuHSupport.Text = "CT2013サポート(&S)"
        '
        'MenuHSoftwareRegist
        '
        Me.MenuHSoftwareRegist.Index = 6
        Me.MenuHSoftwareRegist.Text = "ソフトウェア登録(&Q)"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 7
        Me.MenuItem26.Text = "-"
        '
        'MenuHSystemInfo
        '
        Me.MenuHSystemInfo.Index = 8
        Me.MenuHSystemInfo.Text = "システム情報(&I)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 9
        Me.MenuItem2.Text = "-"
        '
        'MenuHVersion
        '
        Me.MenuHVersion.Index = 10
        Me.MenuHVersion.Text = "バージョン情報(&A)"
        '
        'PanelToolBar
        '
        Me.PanelToolBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelToolBar.Location = New System.Drawing.Point(0, 0)
        Me.PanelToolBar.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelToolBar.Name = "PanelToolBar"
        Me.PanelToolBar.Size = New System.Drawing.Size(1151, 0)
        Me.PanelToolBar.TabIndex = 1
        Me.PanelToolBar.Visible = False
        '
        'Splitter1
        '
        Me.Splitter1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Enabled = False
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Margin = New System.Windows.Forms.Padding(2)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1151, 1)
        Me.Splitter1.TabIndex = 2
        Me.Splitter1.TabStop = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 643)
        Me.StatusBar1.Margin = New System.Windows.Forms.Padding(2)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1151, 12)
        Me.StatusBar1.TabIndex = 3
        '
        'PanelLeft
        '
        Me.PanelLeft.Controls.Add(Me.PanelLeftBtm)
        Me.PanelLeft.Controls.Add(Me.splLeftMid)
        Me.PanelLeft.Controls.Add(Me.PanelLeftTop)
        Me.PanelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelLeft.Location = New System.Drawing.Point(0, 1)
        Me.PanelLeft.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLeft.Name = "PanelLeft"
        Me.PanelLeft.Size = New System.Drawing.Size(226, 642)
        Me.PanelLeft.TabIndex = 4
        '
        'PanelLeftBtm
        '
        Me.PanelLeftBtm.Controls.Add(Me.tvHistory)
        Me.PanelLeftBtm.Controls.Add(Me.Panel6)
        Me.PanelLeftBtm.Controls.Add(Me.TabCtrKensakuJoken)
        Me.PanelLeftBtm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLeftBtm.Location = New System.Drawing.Point(0, 26)
        Me.PanelLeftBtm.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLeftBtm.Name = "PanelLeftBtm"
        Me.PanelLeftBtm.Size = New System.Drawing.Size(226, 616)
        Me.PanelLeftBtm.TabIndex = 2
        '
        'tvHistory
        '
        Me.tvHistory.ContextMenu = Me.ContextMenu_TreeView
        Me.tvHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.tvHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvHistory.HotTracking = True
        Me.tvHistory.Location = New System.Drawing.Point(0, 406)
        Me.tvHistory.Margin = New System.Windows.Forms.Padding(2)
        Me.tvHistory.Name = "tvHistory"
        TreeNode1.Name = ""
        TreeNode1.Text = "コード/年度/大学"
        TreeNode2.Name = ""
        TreeNode2.Text = "コード/年度/大学"
        TreeNode3.Name = ""
        TreeNode3.Text = "日付"
        TreeNode4.Name = ""
        TreeNode4.Text = "コード/年度/大学"
        TreeNode5.Name = ""
        TreeNode5.Text = "コード/年度/大学"
        TreeNode6.Name = ""
        TreeNode6.Text = "日付"
        TreeNode7.Name = ""
        TreeNode7.Text = "履歴"
        Me.tvHistory.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7})
        Me.tvHistory.Scrollable = False
        Me.tvHistory.Size = New System.Drawing.Size(226, 210)
        Me.tvHistory.TabIndex = 71
        '
        'ContextMenu_TreeView
        '
        Me.ContextMenu_TreeView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.conMenuTrVw_Kakunou, Me.conMenuTrVw_DeleteNode, Me.conMenuTrVw_NameChg})
        '
        'conMenuTrVw_Kakunou
        '
        Me.conMenuTrVw_Kakunou.Index = 0
        Me.conMenuTrVw_Kakunou.Text = "テストトレイに格納(&E)"
        '
        'conMenuTrVw_DeleteNode
        '
        Me.conMenuTrVw_DeleteNode.Index = 1
        Me.conMenuTrVw_DeleteNode.Text = "削除(&D)"
        '
        'conMenuTrVw_NameChg
        '
        Me.conMenuTrVw_NameChg.Index = 2
        Me.conMenuTrVw_NameChg.Text = "名前を変更(&C)"
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.btnInpHistry)
        Me.Panel6.Controls.Add(Me.btnExpHistry)
        Me.Panel6.Controls.Add(Me.PictureBox5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 382)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(226, 24)
        Me.Panel6.TabIndex = 13
        '
        'btnInpHistry
        '
        Me.btnInpHistry.BackColor = System.Drawing.Color.Transparent
        Me.btnInpHistry.BackgroundImage = CType(resources.GetObject("btnInpHistry.BackgroundImage"), System.Drawing.Image)
        Me.btnInpHistry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInpHistry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInpHistry.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnInpHistry.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInpHistry.Location = New System.Drawing.Point(142, 0)
        Me.btnInpHistry.Margin = New System.Windows.Forms.Padding(2)
        Me.btnInpHistry.Name = "btnInpHistry"
        Me.btnInpHistry.Size = New System.Drawing.Size(40, 20)
        Me.btnInpHistry.TabIndex = 14
        Me.btnInpHistry.UseVisualStyleBackColor = False
        '
        'btnExpHistry
        '
        Me.btnExpHistry.BackColor = System.Drawing.Color.Transparent
        Me.btnExpHistry.BackgroundImage = CType(resources.GetObject("btnExpHistry.BackgroundImage"), System.Drawing.Image)
        Me.btnExpHistry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExpHistry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpHistry.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExpHistry.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExpHistry.Location = New System.Drawing.Point(182, 0)
        Me.btnExpHistry.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExpHistry.Name = "btnExpHistry"
        Me.btnExpHistry.Size = New System.Drawing.Size(40, 20)
        Me.btnExpHistry.TabIndex = 13
        Me.btnExpHistry.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(8, 1)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(84, 18)
        Me.PictureBox5.TabIndex = 12
        Me.PictureBox5.TabStop = False
        '
        'TabCtrKensakuJoken
        '
        Me.TabCtrKensakuJoken.Controls.Add(Me.modeKihon)
        Me.TabCtrKensakuJoken.Controls.Add(Me.modeNendo)
        Me.TabCtrKensakuJoken.Controls.Add(Me.modeFreeWord)
        Me.TabCtrKensakuJoken.Controls.Add(Me.modeOldKatei)
        Me.TabCtrKensakuJoken.Controls.Add(Me.modeNewKatei)
        Me.TabCtrKensakuJoken.Controls.Add(Me.modeSakuin)
        Me.TabCtrKensakuJoken.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabCtrKensakuJoken.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabCtrKensakuJoken.HotTrack = True
        Me.TabCtrKensakuJoken.ItemSize = New System.Drawing.Size(55, 22)
        Me.TabCtrKensakuJoken.Location = New System.Drawing.Point(0, 0)
        Me.TabCtrKensakuJoken.Margin = New System.Windows.Forms.Padding(2)
        Me.TabCtrKensakuJoken.Multiline = True
        Me.TabCtrKensakuJoken.Name = "TabCtrKensakuJoken"
        Me.TabCtrKensakuJoken.SelectedIndex = 0
        Me.TabCtrKensakuJoken.Size = New System.Drawing.Size(226, 382)
        Me.TabCtrKensakuJoken.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabCtrKensakuJoken.TabIndex = 0
        '
        'modeKihon
        '
        Me.modeKihon.BackColor = System.Drawing.Color.Gray
        Me.modeKihon.Controls.Add(Me.btnJKKatei3)
        Me.modeKihon.Controls.Add(Me.btnJKKamoku4)
        Me.modeKihon.Controls.Add(Me.btnJKKamoku2)
        Me.modeKihon.Controls.Add(Me.btnJKKamoku3)
        Me.modeKihon.Controls.Add(Me.btnJKKamoku1)
        Me.modeKihon.Controls.Add(Me.lblJKKamoku)
        Me.modeKihon.Controls.Add(Me.btnJKMemo2)
        Me.modeKihon.Controls.Add(Me.btnJKMemo1)
        Me.modeKihon.Controls.Add(Me.lblJKMemo)
        Me.modeKihon.Controls.Add(Me.btnJKShiken2)
        Me.modeKihon.Controls.Add(Me.btnJKShiken1)
        Me.modeKihon.Controls.Add(Me.lblJKShiken)
        Me.modeKihon.Controls.Add(Me.btnJKKatei2)
        Me.modeKihon.Controls.Add(Me.btnJKKatei1)
        Me.modeKihon.Controls.Add(Me.lblJKKatei)
        Me.modeKihon.Cursor = System.Windows.Forms.Cursors.Default
        Me.modeKihon.Location = New System.Drawing.Point(4, 48)
        Me.modeKihon.Margin = New System.Windows.Forms.Padding(2)
        Me.modeKihon.Name = "modeKihon"
        Me.modeKihon.Size = New System.Drawing.Size(218, 330)
        Me.modeKihon.TabIndex = 0
        Me.modeKihon.Text = "基本"
        '
        'btnJKKatei3
        '
        Me.btnJKKatei3.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKatei3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKatei3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKatei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKatei3.Location = New System.Drawing.Point(50, 140)
        Me.btnJKKatei3.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKatei3.Name = "btnJKKatei3"
        Me.btnJKKatei3.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKatei3.TabIndex = 38
        Me.btnJKKatei3.Text = "～1996"
        Me.btnJKKatei3.UseVisualStyleBackColor = False
        '
        'btnJKKamoku4
        '
        Me.btnJKKamoku4.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKamoku4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKamoku4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKamoku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKamoku4.Location = New System.Drawing.Point(134, 44)
        Me.btnJKKamoku4.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKamoku4.Name = "btnJKKamoku4"
        Me.btnJKKamoku4.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKamoku4.TabIndex = 37
        Me.btnJKKamoku4.Text = "数学Ⅱ･Ｂ"
        Me.btnJKKamoku4.UseVisualStyleBackColor = False
        '
        'btnJKKamoku2
        '
        Me.btnJKKamoku2.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKamoku2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKamoku2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKamoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKamoku2.Location = New System.Drawing.Point(134, 16)
        Me.btnJKKamoku2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKamoku2.Name = "btnJKKamoku2"
        Me.btnJKKamoku2.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKamoku2.TabIndex = 36
        Me.btnJKKamoku2.Text = "数学Ⅱ"
        Me.btnJKKamoku2.UseVisualStyleBackColor = False
        '
        'btnJKKamoku3
        '
        Me.btnJKKamoku3.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKamoku3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKamoku3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKamoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKamoku3.Location = New System.Drawing.Point(50, 44)
        Me.btnJKKamoku3.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKamoku3.Name = "btnJKKamoku3"
        Me.btnJKKamoku3.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKamoku3.TabIndex = 35
        Me.btnJKKamoku3.Text = "数学Ⅰ･Ａ"
        Me.btnJKKamoku3.UseVisualStyleBackColor = False
        '
        'btnJKKamoku1
        '
        Me.btnJKKamoku1.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKamoku1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKamoku1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKamoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKamoku1.Location = New System.Drawing.Point(50, 16)
        Me.btnJKKamoku1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKamoku1.Name = "btnJKKamoku1"
        Me.btnJKKamoku1.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKamoku1.TabIndex = 34
        Me.btnJKKamoku1.Text = "数学Ⅰ"
        Me.btnJKKamoku1.UseVisualStyleBackColor = False
        '
        'lblJKKamoku
        '
        Me.lblJKKamoku.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKKamoku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblJKKamoku.ForeColor = System.Drawing.Color.White
        Me.lblJKKamoku.Location = New System.Drawing.Point(8, 20)
        Me.lblJKKamoku.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKKamoku.Name = "lblJKKamoku"
        Me.lblJKKamoku.Size = New System.Drawing.Size(34, 16)
        Me.lblJKKamoku.TabIndex = 33
        Me.lblJKKamoku.Text = "科目"
        Me.lblJKKamoku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnJKMemo2
        '
        Me.btnJKMemo2.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKMemo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKMemo2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKMemo2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKMemo2.Location = New System.Drawing.Point(134, 220)
        Me.btnJKMemo2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKMemo2.Name = "btnJKMemo2"
        Me.btnJKMemo2.Size = New System.Drawing.Size(76, 24)
        Me.btnJKMemo2.TabIndex = 32
        Me.btnJKMemo2.Text = "メモなし"
        Me.btnJKMemo2.UseVisualStyleBackColor = False
        '
        'btnJKMemo1
        '
        Me.btnJKMemo1.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKMemo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKMemo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKMemo1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKMemo1.Location = New System.Drawing.Point(50, 220)
        Me.btnJKMemo1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKMemo1.Name = "btnJKMemo1"
        Me.btnJKMemo1.Size = New System.Drawing.Size(76, 24)
        Me.btnJKMemo1.TabIndex = 31
        Me.btnJKMemo1.Text = "メモあり"
        Me.btnJKMemo1.UseVisualStyleBackColor = False
        '
        'lblJKMemo
        '
        Me.lblJKMemo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKMemo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblJKMemo.ForeColor = System.Drawing.Color.White
        Me.lblJKMemo.Location = New System.Drawing.Point(8, 220)
        Me.lblJKMemo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKMemo.Name = "lblJKMemo"
        Me.lblJKMemo.Size = New System.Drawing.Size(34, 32)
        Me.lblJKMemo.TabIndex = 30
        Me.lblJKMemo.Text = "メモ 有無"
        Me.lblJKMemo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnJKShiken2
        '
        Me.btnJKShiken2.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKShiken2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKShiken2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKShiken2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKShiken2.Location = New System.Drawing.Point(134, 180)
        Me.btnJKShiken2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKShiken2.Name = "btnJKShiken2"
        Me.btnJKShiken2.Size = New System.Drawing.Size(76, 24)
        Me.btnJKShiken2.TabIndex = 26
        Me.btnJKShiken2.Text = "追試験"
        Me.btnJKShiken2.UseVisualStyleBackColor = False
        '
        'btnJKShiken1
        '
        Me.btnJKShiken1.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKShiken1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKShiken1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKShiken1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKShiken1.Location = New System.Drawing.Point(50, 180)
        Me.btnJKShiken1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKShiken1.Name = "btnJKShiken1"
        Me.btnJKShiken1.Size = New System.Drawing.Size(76, 24)
        Me.btnJKShiken1.TabIndex = 25
        Me.btnJKShiken1.Text = "本試験"
        Me.btnJKShiken1.UseVisualStyleBackColor = False
        '
        'lblJKShiken
        '
        Me.lblJKShiken.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKShiken.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblJKShiken.ForeColor = System.Drawing.Color.White
        Me.lblJKShiken.Location = New System.Drawing.Point(8, 180)
        Me.lblJKShiken.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKShiken.Name = "lblJKShiken"
        Me.lblJKShiken.Size = New System.Drawing.Size(34, 32)
        Me.lblJKShiken.TabIndex = 24
        Me.lblJKShiken.Text = "本・追試験"
        Me.lblJKShiken.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnJKKatei2
        '
        Me.btnJKKatei2.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKatei2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKatei2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKatei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKatei2.Location = New System.Drawing.Point(50, 112)
        Me.btnJKKatei2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKatei2.Name = "btnJKKatei2"
        Me.btnJKKatei2.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKatei2.TabIndex = 23
        Me.btnJKKatei2.Text = "1997～2005"
        Me.btnJKKatei2.UseVisualStyleBackColor = False
        '
        'btnJKKatei1
        '
        Me.btnJKKatei1.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKKatei1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKKatei1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKKatei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKKatei1.Location = New System.Drawing.Point(50, 84)
        Me.btnJKKatei1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKKatei1.Name = "btnJKKatei1"
        Me.btnJKKatei1.Size = New System.Drawing.Size(76, 24)
        Me.btnJKKatei1.TabIndex = 22
        Me.btnJKKatei1.Text = "2006～"
        Me.btnJKKatei1.UseVisualStyleBackColor = False
        '
        'lblJKKatei
        '
        Me.lblJKKatei.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKKatei.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblJKKatei.ForeColor = System.Drawing.Color.White
        Me.lblJKKatei.Location = New System.Drawing.Point(8, 88)
        Me.lblJKKatei.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKKatei.Name = "lblJKKatei"
        Me.lblJKKatei.Size = New System.Drawing.Size(34, 16)
        Me.lblJKKatei.TabIndex = 21
        Me.lblJKKatei.Text = "課程"
        Me.lblJKKatei.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'modeNendo
        '
        Me.modeNendo.BackColor = System.Drawing.Color.Gray
        Me.modeNendo.Controls.Add(Me.chkJKNendo2013)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2012)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2011)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2010)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2009)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2008)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2007)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2006)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1987)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1988)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1989)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1990)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1991)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1992)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1993)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1994)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1995)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1996)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1997)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1998)
        Me.modeNendo.Controls.Add(Me.chkJKNendo1999)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2000)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2001)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2002)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2003)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2004)
        Me.modeNendo.Controls.Add(Me.chkJKNendo2005)
        Me.modeNendo.Controls.Add(Me.btnJKNendoExec)
        Me.modeNendo.Controls.Add(Me.btnJKNendoAllOff)
        Me.modeNendo.Controls.Add(Me.btnJKNendoAllOn)
        Me.modeNendo.Cursor = System.Windows.Forms.Cursors.Default
        Me.modeNendo.Location = New System.Drawing.Point(4, 48)
        Me.modeNendo.Margin = New System.Windows.Forms.Padding(2)
        Me.modeNendo.Name = "modeNendo"
        Me.modeNendo.Size = New System.Drawing.Size(218, 330)
        Me.modeNendo.TabIndex = 2
        Me.modeNendo.Text = "年度"
        Me.modeNendo.Visible = False
        '
        'chkJKNendo2013
        '
        Me.chkJKNendo2013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2013.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2013.Location = New System.Drawing.Point(10, 14)
        Me.chkJKNendo2013.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2013.Name = "chkJKNendo2013"
        Me.chkJKNendo2013.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2013.TabIndex = 29
        Me.chkJKNendo2013.Text = "2013年（H25）"
        '
        'chkJKNendo2012
        '
        Me.chkJKNendo2012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

#End Region

End Class
