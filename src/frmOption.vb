' Options dialog that loads settings into its controls, validates them and writes them through
' shared routines, and manages a list of Word or Ichitaro template files kept under
' pb_typSubject.sTempDir. The Close item is removed from the system menu, and Closing is canceled
' until an OK or Cancel click sets bFinished, so those buttons are how the dialog is left.
' Templates enter the list by drag-drop or an open-file dialog, leave it by a context-menu delete,
' and can be dragged out as files. Each change reloads the list through GetTemplateList and
' reselects the default template. The mouse handlers share mouseDownPoint and mouseTipsPoint to
' decide when to start an outgoing drag and when to refresh the item tooltip.
Imports Microsoft.VisualBasic.FileIO

Public Class frmOption
    ''' <summary>
    ''' Gate for frmOption_Closing: it stays False until btnOK_Click succeeds or btnCan_Click runs,
    ''' and any close attempt before that is canceled.
    ''' </summary>
    Private bFinished As Boolean = False
    ''' <summary>
    ''' Left-button press point in the list, or Point.Empty when no drag candidate exists; it is set
    ''' in lstSelectFormat_MouseDown and cleared on MouseUp or after a drag has run.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    ''' <summary>
    ''' Last cursor point stored by MouseMove for tooltip handling; MouseEnter and MouseLeave reset
    ''' it to Point.Empty, so the next move takes the recording branch.
    ''' </summary>
    Private mouseTipsPoint As Point = Point.Empty
    ''' <summary>
    ''' Built-in template names whose delete is blocked in ContextMenuStripPaperFormat_Opening; only
    ''' the part before the extension matters, because that check appends .dot or .jtt itself.
    ''' </summary>
    Private pv_csSystemTemplate() As String = {"A4横段組.dot", "A4縦.dot", "A4縦段組.dot", _
                "B4横.dot", "B4横段組.dot", "B4縦.dot", "B4縦段組.dot", _
                "B5横.dot", "B5縦.dot"}
    ''' <summary>
    ''' user32 imports used by the constructor to strip the Close command from the window's system
    ''' menu.
    ''' </summary>
    Private Declare Function GetSystemMenu Lib "USER32.DLL" (ByVal hWnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    Private Declare Function RemoveMenu Lib "USER32.DLL" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
    ''' <summary>
    ''' SC_CLOSE is the Win32 system-command id of Close, and MF_BYCOMMAND (0) makes RemoveMenu
    ''' treat nPosition as a command id rather than a menu position.
    ''' </summary>
    Private Shared SC_CLOSE As Integer = &HF060&
    Private Shared MF_BYCOMMAND As Integer = 0
    ''' <summary>
    ''' Reading Me.Handle forces the window handle to exist, so the system menu can be edited before
    ''' the form is shown. With the Close item removed, the title-bar close button is unavailable,
    ''' which pairs with frmOption_Closing to keep the dialog open until a button is clicked.
    ''' </summary>
    Sub New()
        ' Windows フォーム デザイナでの Windows フォームのデータ保持のサポートに必須です。
        InitializeComponent()
        'Win32APIを使用してシステムメニューにアクセス
        Dim hMenu As IntPtr = GetSystemMenu(Me.Handle, 0)
        RemoveMenu(hMenu, SC_CLOSE, MF_BYCOMMAND)
        ' lstSelectFormat_MouseDown has no Handles clause, so this line is what connects it;
        ' without it mouseDownPoint stays empty and items can never be dragged out of the list.
        AddHandler lstSelectFormat.MouseDown, AddressOf lstSelectFormat_MouseDown
    End Sub

    ''' <summary>
    ''' Setting e.Cancel on every close request makes bFinished the switch; code that needs to close
    ''' the form must set bFinished first, as both button handlers do.
    ''' </summary>
    Private Sub frmOption_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If bFinished Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Validates, saves and closes, in that order. Folder validation applies to admin users, while
    ''' the output-information check applies to everyone. Either failure shows a message, switches
    ''' to the tab holding the offending setting and leaves the form open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sSubNo As String = "\P000"
        Dim sDataDir As String
        Dim sTxtDir As String
        Dim sPdfDir As String
        Dim sWordDir As String
        Dim sIchitaroDir As String
        Dim sInfoDir As String

        ' Example: data folder D:\Data, with or without a trailing backslash, and sSubjectCodeSub
        ' X1 give D:\Data\TXT\X1\P000, D:\Data\PDF\X1\P000 and so on, down to
        ' D:\Data\INFO\saiten\X1\P000.
        If pb_typSubject.sUserLevel.ToLower = "admin" Then
            sDataDir = Trim(txtDataDir.Text)
            ' Normalizes the path to exactly one separator before the fixed subfolder names are
            ' appended.
            If Microsoft.VisualBasic.Right(sDataDir, 1) = "\" Then
                sTxtDir = sDataDir
                sPdfDir = sDataDir
                sWordDir = sDataDir
                sIchitaroDir = sDataDir
                sInfoDir = sDataDir
            Else
                sTxtDir = sDataDir & "\"
                sPdfDir = sDataDir & "\"
                sWordDir = sDataDir & "\"
                sIchitaroDir = sDataDir & "\"
                sInfoDir = sDataDir & "\"
            End If
            sTxtDir = sTxtDir & "TXT\" & pb_typSubject.sSubjectCodeSub & sSubNo
            sPdfDir = sPdfDir & "PDF\" & pb_typSubject.sSubjectCodeSub & sSubNo
            sWordDir = sWordDir & "WORD\" & pb_typSubject.sSubjectCodeSub & sSubNo
            sIchitaroDir = sIchitaroDir & "ICHITARO\" & pb_typSubject.sSubjectCodeSub & sSubNo
            sInfoDir = sInfoDir & "INFO\saiten\" & pb_typSubject.sSubjectCodeSub & sSubNo

            ' The folder passes if any one of the five subject folders exists. When none exists, a
            ' blank path is still accepted, while any other path is rejected and the first tab is
            ' shown.
            If IO.Directory.Exists(sTxtDir) Or _
                IO.Directory.Exists(sPdfDir) Or _
                    IO.Directory.Exists(sWordDir) Or _
                        IO.Directory.Exists(sIchitaroDir) Or _
                            IO.Directory.Exists(sInfoDir) Then
                'フォルダが存在する場合なにもしない
            Else
                'データフォルダが存在しない場合
                'ブランク以外の場合はエラーにする
                If Trim(sDataDir) <> "" Then
                    MsgBox("設定したデータフォルダは存在しません", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "エラー")
                    Me.TabControl1.SelectedIndex = 0
                    Exit Sub
                End If
            End If
        End If
        '以下は一般ユーザー設定
        If chkInfoToi.Checked = False And chkInfoAns.Checked = False And chkInfoExp.Checked = False Then
            MsgBox("テスト出力情報が選択されていません。" & vbNewLine & _
                    "「問題」「解答」「解説」のいずれかにチェックを入れてください。", _
                            MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "エラー")
            Me.TabControl1.SelectedIndex = 2
            Exit Sub
        End If
        ' レジストリの設定をする
        WriteConfig()
        ' The controls are written first and then read back through ReadRegistry. The form closes
        ' only if pb_bConfigWriteSuccess is True afterwards; otherwise it stays open with the
        ' entered values.
        ReadRegistry()
        If pb_bConfigWriteSuccess Then
            'OKボタンクリック時にフォームを閉じる
            bFinished = True
            Me.Close()
        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Closes without saving; bFinished must be set first or frmOption_Closing would cancel the
    ''' close.
    ''' </summary>
    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        'キャンセルボタンクリック時にフォームを閉じる
        bFinished = True
        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' ShowConfig fills the controls before the access rules are applied. Users at level normal
    ''' cannot change the data folder. Any other level keeps it editable and gets the shield icon on
    ''' OK, although btnOK_Click checks the folder only for level admin. pb_bChangeConfigFlag is
    ''' cleared last, after ShowConfig has run.
    ''' </summary>
    Private Sub frmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowConfig()

        If pb_typSubject.sUserLevel.ToLower = "normal" Then
            'パス変更は不可にする
            Me.txtDataDir.Enabled = False
            Me.btnDataDirEdit.Enabled = False
        Else
            SetShieldIconButton(btnOK.Handle)
        End If
        pb_bChangeConfigFlag = False
        Exit Sub

    End Sub

    ''' <summary>
    ''' ShowConfig and WriteConfig collect the same control set through GetFormObject and differ
    ''' only in whether the structure goes to SetConfigOption or WriteRegistry. A control added to
    ''' the dialog therefore has to be added in GetFormObject for both directions.
    ''' </summary>
    Private Sub ShowConfig()
        Dim typConfigOption As ConfigOption

        Call GetFormObject(typConfigOption)

        SetConfigOption(typConfigOption)
    End Sub

    Private Sub WriteConfig()
        Dim typConfigOption As ConfigOption

        Call GetFormObject(typConfigOption)

        Call WriteRegistry(typConfigOption)
    End Sub

    ''' <summary>
    ''' Stores the form's controls themselves rather than their current values, so the receiving
    ''' routine works on the live controls. ByRef lets the caller's local receive the assignments
    ''' even if ConfigOption is a structure.
    ''' </summary>
    Private Sub GetFormObject(ByRef typConfigOption As ConfigOption)
        typConfigOption.txtDataDir = txtDataDir
        typConfigOption.rdoWord = rdoWord
        typConfigOption.rdoIchitaro = rdoIchitaro
        typConfigOption.rdoAuto = rdoAuto
        typConfigOption.rdoManual = rdoManual
        typConfigOption.chkHistory = chkHistory
        typConfigOption.lstSelectFormat = lstSelectFormat
        typConfigOption.rdoUnitChuu = rdoUnitChuu
        typConfigOption.rdoUnitDai = rdoUnitDai
        typConfigOption.rdoKougo = rdoKougo
        typConfigOption.rdoToiSonota = rdoToiSonota
        typConfigOption.rdoBetubetu = rdoBetubetu
        typConfigOption.chkInfoToi = chkInfoToi
        typConfigOption.chkInfoAns = chkInfoAns
        typConfigOption.chkInfoExp = chkInfoExp
        typConfigOption.chkInfoFileNo = chkInfoFileNo
        typConfigOption.chkInfoNendo = chkInfoNendo
        typConfigOption.chkInfoSetumon = chkInfoSetumon
        typConfigOption.chkInfoTangen = chkInfoTangen
        typConfigOption.chkInfoMemo = chkInfoMemo
        typConfigOption.chkInfoJoken = chkInfoJoken
        typConfigOption.chkInfoBunrui = chkInfoBunrui
        typConfigOption.chkInfoBikou = chkInfoBikou
    End Sub

    ''' <summary>
    ''' The browser opens at the current path, and a cancel or a blank selection leaves txtDataDir
    ''' unchanged. The path is not checked here but later in btnOK_Click. Errors are reported with
    ''' the VB Err number and description.
    ''' </summary>
    Private Sub btnDataDirEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataDirEdit.Click
        Dim dlgResult As DialogResult

        Try
            With Me.FolderBrowserDialog
                .Description = "問題データフォルダを指定してください"
                .ShowNewFolderButton = True
                .SelectedPath = Trim(txtDataDir.Text)

                dlgResult = FolderBrowserDialog.ShowDialog
                If dlgResult = Windows.Forms.DialogResult.OK Then
                    If Trim(.SelectedPath) <> "" Then
                        txtDataDir.Text = Trim(.SelectedPath)
                    End If
                End If

            End With

        Catch oExcept As Exception
            MessageBox.Show("frmOption:btnDataDirEdit_Click：" & Err.Number & vbCrLf & Err.Description, _
                    "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try

    End Sub

    ''' <summary>
    ''' Switching the application reloads lstSelectFormat for that application through
    ''' GetTemplateList, and rdoIchitaro_Click below does the same for Ichitaro.
    ''' </summary>
    Private Sub rdoWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWord.Click
        GetTemplateList(Me.lstSelectFormat, "Word")
    End Sub

    Private Sub rdoIchitaro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIchitaro.Click
        GetTemplateList(Me.lstSelectFormat, "Ichitaro")
    End Sub

    ''' <summary>
    ''' Copies dropped template files into sTempDir\word or sTempDir\ICHITARO and then refreshes the
    ''' list. Files are handled in order: a missing file or an unknown extension ends the handler at
    ''' once, leaving earlier copies in place and skipping the refresh. A known extension that does
    ''' not match the checked radio button is skipped without a message.
    ''' </summary>
    Private Sub lstSelectFormat_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstSelectFormat.DragDrop
        Dim sFileName As String
        Dim sFiles() As String

        Console.WriteLine("lstSelectFormat.DragDrop")
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            sFiles = e.Data.GetData(DataFormats.FileDrop)

            For Each sFileName In sFiles
                If IO.File.Exists(sFileName) = False Then
                    Exit Sub
                End If
                ' The extension match ignores case, so ".DOT" is copied like ".dot".
                Select Case IO.Path.GetExtension(sFileName).ToLower
                    Case ".dot", ".dotx"
                        If Me.rdoWord.Checked Then
                            Try
                                ' AllDialogs shows the shell's progress and overwrite prompts, and
                                ' UICancelOption.DoNothing turns a user cancel into a silent skip
                                ' instead of an exception; any other copy error is swallowed as
                                ' well.
                                My.Computer.FileSystem.CopyFile(sFileName, _
                                            pb_typSubject.sTempDir & "\word\" & IO.Path.GetFileName(sFileName), _
                                            UIOption.AllDialogs, UICancelOption.DoNothing)
                            Catch ex As Exception

                            End Try
                        End If
                    Case ".jtt", ".jttc"
                        If Me.rdoIchitaro.Checked Then
                            Try
                                My.Computer.FileSystem.CopyFile(sFileName, _
                                            pb_typSubject.sTempDir & "\ICHITARO\" & IO.Path.GetFileName(sFileName), _
                                            UIOption.AllDialogs, UICancelOption.DoNothing)
                            Catch ex As Exception

                            End Try
                        End If
                    Case Else
                        Exit Sub
                End Select
            Next

            'テンプレートリストの更新

            If Me.rdoWord.Checked Then
                GetTemplateList(Me.lstSelectFormat, "Word")
            Else
                GetTemplateList(Me.lstSelectFormat, "Ichitaro")
            End If
            ' After the reload, index 0 is selected first and then the entry equal to
            ' sDefaultTemplate, if present. Each assignment raises SelectedIndexChanged, so the
            ' preview can load twice. The same reselect block follows every list change in
            ' btnAddTemplate_Click and ToolStripMenuItemDelete_Click.
            With Me.lstSelectFormat
                Dim i As Integer

                .SelectedIndex = 0
                If Not IsNothing(pb_typSubject.sDefaultTemplate) Then
                    For i = 0 To .Items.Count - 1
                        If pb_typSubject.sDefaultTemplate = .Items.Item(i) Then
                            .SelectedIndex = i
                            Exit For
                        End If
                    Next
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Accepts the drag as Copy only when every file exists and each extension belongs to the
    ''' application whose radio button is checked, so a single failing file rejects the whole drop.
    ''' Data other than a file list leaves Effect as it was.
    ''' </summary>
    Private Sub lstSelectFormat_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstSelectFormat.DragEnter
        Dim sFileName As String
        Dim sFiles() As String

        Console.WriteLine("lstSelectFormat.DragEnter")
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            sFiles = e.Data.GetData(DataFormats.FileDrop)
            For Each sFileName In sFiles
                If IO.File.Exists(sFileName) = False Then
                    e.Effect = DragDropEffects.None
                    Exit Sub
                End If

                Select Case IO.Path.GetExtension(sFileName).ToLower
                    Case ".dot", ".dotx"
                        If Me.rdoWord.Checked = False Then
                            e.Effect = DragDropEffects.None
                            Exit Sub
                        End If
                    Case ".jtt", ".jttc"
                        If Me.rdoIchitaro.Checked = False Then
                            e.Effect = DragDropEffects.None
                            Exit Sub
                        End If
                    Case Else
                        e.Effect = DragDropEffects.None
                        Exit Sub
                End Select
            Next

            e.Effect = DragDropEffects.Copy
        End If

    End Sub

    Private Sub lstSelectFormat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSelectFormat.MouseEnter
        Console.WriteLine("lstSelectFormat.MouseEnter")
        mouseTipsPoint = Point.Empty
    End Sub

    Private Sub lstSelectFormat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSelectFormat.MouseLeave
        Console.WriteLine("lstSelectFormat.MouseLeave")

        ' Turning the tooltip off and back on hides any tip still shown for the list while keeping
        ' it enabled for the next entry.
        With Me.ToolTipPaperFormat
            .Active = False
            .Active = True
        End With

        mouseTipsPoint = Point.Empty
    End Sub

    ''' <summary>
    ''' Does two jobs in one pass. It keeps the tooltip text on the item under the cursor, and it
    ''' starts a drag of the template file once a left press has moved beyond the system drag
    ''' rectangle.
    ''' </summary>
    Private Sub lstSelectFormat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSelectFormat.MouseMove
        Dim pMouseDraggingBuffer As Point

        Dim lbox As ListBox
        Dim nPos As Integer

        'ToolTip形成中に動いたときの挙動（ToolTip表示中ではなくなる。ToolTipはまだ出ている
        Dim ptBuffer As Point
        Dim nPosBuffer As Integer

        Console.WriteLine("lstSelectFormat.MouseMove")

        ptBuffer = New Point(e.X, e.Y)
        ' Once a point has been recorded, every move over an item resets the tooltip text to that
        ' item's name; moves over empty space leave it unchanged.
        If mouseTipsPoint.IsEmpty = False Then
            lbox = CType(sender, ListBox)
            nPosBuffer = lbox.IndexFromPoint(ptBuffer)
            If nPosBuffer >= 0 Then
                With Me.ToolTipPaperFormat
                    .SetToolTip(Me.lstSelectFormat, Me.lstSelectFormat.Items.Item(nPosBuffer))
                    Console.WriteLine("SetToolTip [" & Me.lstSelectFormat.Items.Item(nPosBuffer) & "]")
                End With
            End If
        Else
            '以下は、マウスが動いた場合に前回のポイントと違う場所ならリフレッシュ
            lbox = CType(sender, ListBox)
            ' Here mouseTipsPoint is still empty, so the index compared against is the one at
            ' point (0,0). Recording ptBuffer afterwards sends later moves to the branch above.
            ' Both branches assign lbox, which the drag code below relies on.
            nPosBuffer = lbox.IndexFromPoint(ptBuffer)
            If nPosBuffer >= 0 And nPosBuffer <> lbox.IndexFromPoint(mouseTipsPoint) Then
                With Me.ToolTipPaperFormat
                    .SetToolTip(Me.lstSelectFormat, Me.lstSelectFormat.Items.Item(nPosBuffer))
                    Console.WriteLine("SetToolTip [" & Me.lstSelectFormat.Items.Item(nPosBuffer) & "]")
                End With
            End If
            mouseTipsPoint = ptBuffer
        End If

        ' Example: with a DragSize of 4 by 4 and a press at (50,20), the rectangle covers x 48 to
        ' 51 and y 18 to 21; a move to (53,20) leaves it and starts the drag.
        If Not mouseDownPoint.IsEmpty Then
            pMouseDraggingBuffer = New Point( _
                        mouseDownPoint.X - (SystemInformation.DragSize.Width / 2), _
                        mouseDownPoint.Y - (SystemInformation.DragSize.Height / 2))

            Dim rc As New Rectangle(pMouseDraggingBuffer, SystemInformation.DragSize)

            If Not rc.Contains(e.X, e.Y) Then
                Dim sTemplate As String
                Dim sTemplateFiles() As String
                Dim dobj As DataObject

                ' The dragged item is the one under the current cursor, which is not necessarily
                ' the pressed one. Empty space or an unknown extension ends the handler but keeps
                ' mouseDownPoint, so a later move can still start the drag.
                nPos = lbox.IndexFromPoint(e.X, e.Y)

                If nPos < 0 Then
                    Exit Sub
                End If

                sTemplate = lbox.Items.Item(nPos)

                Select Case IO.Path.GetExtension(sTemplate).ToLower
                    Case ".dot", ".dotx"
                        sTemplate = pb_typSubject.sTempDir & "\word\" & sTemplate
                    Case ".jtt", ".jttc"
                        sTemplate = pb_typSubject.sTempDir & "\ICHITARO\" & sTemplate
                    Case Else
                        '未知の時はスルー
                        Exit Sub
                End Select


                ' The full path is offered as a FileDrop, so a drop target receives a copy of the
                ' template file itself.
                sTemplateFiles = New String() {sTemplate}
                dobj = New DataObject(DataFormats.FileDrop, sTemplateFiles)
                lbox.DoDragDrop(dobj, DragDropEffects.Copy)

                ' DoDragDrop returns only when the drag ends, so clearing the point here means a
                ' fresh left press is needed before another drag can begin.
                mouseDownPoint = Point.Empty

            End If

        End If
    End Sub

    Private Sub lstSelectFormat_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Console.WriteLine("lstSelectFormat.MouseDown")
        ' 左ボタンを押した位置を記録する（lstSelectFormat_MouseMove がドラッグ開始の判定に使う）
        If e.Button = MouseButtons.Left Then
            mouseDownPoint = New Point(e.X, e.Y)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the press point means a click without movement never starts a drag on a later mouse
    ''' move.
    ''' </summary>
    Private Sub lstSelectFormat_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSelectFormat.MouseUp
        Console.WriteLine("lstSelectFormat.MouseUp")
        mouseDownPoint = Point.Empty
    End Sub

    ''' <summary>
    ''' Bit 2 of KeyState is the right mouse button, so pressing it during an outgoing drag cancels
    ''' the drag.
    ''' </summary>
    Private Sub lstSelectFormat_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles lstSelectFormat.QueryContinueDrag
        Console.WriteLine("lstSelectFormat.QueryContinueDrag")
        If (e.KeyState And 2) = 2 Then
            e.Action = DragAction.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Builds the preview path from sTempDir and the item name, with its last four characters
    ''' replaced by .bmp; for example, sample.dot under C:\T becomes C:\T\sample.bmp. The picture
    ''' sits directly in sTempDir, not in the word or ICHITARO subfolder. A missing picture falls
    ''' back to カスタム設定.bmp in the same folder.
    ''' </summary>
    Private Sub lstSelectFormat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSelectFormat.SelectedIndexChanged
        'テンプレートの選択に従って写真が変わる
        Try

            Dim sFileName As String
            Dim sPictureFile As String
            Dim nLen As Integer
            Dim oOldImage As System.Drawing.Image

            sFileName = lstSelectFormat.SelectedItem

            nLen = Len(sFileName)
            ' This branch and the one below both avoid a doubled separator, whether or not
            ' sTempDir ends with a backslash.
            If Microsoft.VisualBasic.Right(pb_typSubject.sTempDir, 1) = "\" Then
                sPictureFile = pb_typSubject.sTempDir & Microsoft.VisualBasic.Mid(sFileName, 1, nLen - 4) & ".bmp"
            Else

                sPictureFile = pb_typSubject.sTempDir & "\" & Microsoft.VisualBasic.Mid(sFileName, 1, nLen - 4) & ".bmp"
            End If

            '画像ファイルの存在確認
            If IO.File.Exists(sPictureFile) = False Then
                'デフォルト画像を代入
                If Microsoft.VisualBasic.Right(pb_typSubject.sTempDir, 1) = "\" Then
                    sPictureFile = pb_typSubject.sTempDir & "カスタム設定.bmp"
                Else
                    sPictureFile = pb_typSubject.sTempDir & "\カスタム設定.bmp"
                End If
            End If

            ' Image.FromFile keeps the bitmap file open until the image is disposed, so the
            ' previous preview is disposed once the new one is shown.
            oOldImage = pBoxFormat.Image
            pBoxFormat.Image = Image.FromFile(sPictureFile)
            If Not IsNothing(oOldImage) Then oOldImage.Dispose()

        Catch ex As Exception
            ' Any failure, such as an unreadable image, is reported here. The old preview stays in
            ' place, because it is disposed only after the new one has been assigned.
            MessageBox.Show("frmOption:lstSelectFormat_SelectedIndexChanged：" & Err.Number & vbCrLf & Err.Description, _
                    "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a sample picture clicks its radio button, which checks it and fires the
    ''' CheckedChanged handlers below; the two handlers that follow do the same for their own
    ''' pictures.
    ''' </summary>
    Private Sub picKougo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKougo.Click
        rdoKougo.PerformClick()
    End Sub

    Private Sub picToiSonota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picToiSonota.Click
        rdoToiSonota.PerformClick()
    End Sub

    Private Sub picBetubetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBetubetu.Click
        rdoBetubetu.PerformClick()
    End Sub

    ''' <summary>
    ''' Numbers 1 to 3 select the layout sample for rdoKougo, rdoToiSonota and rdoBetubetu.
    ''' CheckedChanged also fires for the button losing the check, so one switch calls
    ''' ViewOutputLayout twice, once with each button's number.
    ''' </summary>
    Private Sub rdoKougo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKougo.CheckedChanged
        ViewOutputLayout(Me.rchJunjoSample, 1)
    End Sub

    Private Sub rdoToiSonota_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoToiSonota.CheckedChanged
        ViewOutputLayout(Me.rchJunjoSample, 2)
    End Sub

    Private Sub rdoBetubetu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBetubetu.CheckedChanged
        ViewOutputLayout(Me.rchJunjoSample, 3)
    End Sub

    ''' <summary>
    ''' Adds templates chosen in a multi-select dialog whose filter matches the checked application.
    ''' It then copies, refreshes and reselects exactly as lstSelectFormat_DragDrop does, including
    ''' stopping at the first missing file or unknown extension. AutoUpgradeEnabled False keeps the
    ''' older dialog style.
    ''' </summary>
    Private Sub btnAddTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTemplate.Click
        Dim oDlg As New OpenFileDialog
        Dim sFileName As String
        Dim sFiles() As String

        With oDlg
            .FileName = ""
            .InitialDirectory = Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
            If rdoWord.Checked Then
                .Filter = _
                        "Wordのﾃﾝﾌﾟﾚｰﾄ(*.dot;*.dotx)|*.dot;*.dotx"
            Else
                .Filter = _
                    "一太郎のﾃﾝﾌﾟﾚｰﾄ(*.jtt;*.jttc)|*.jtt;*.jttc"
            End If
            .Title = "追加するテンプレートを選択してください"
            .RestoreDirectory = True
            .CheckFileExists = True
            .CheckPathExists = True
            .Multiselect = True
            .AutoUpgradeEnabled = False

            If .ShowDialog() = DialogResult.OK Then
                sFiles = .FileNames
                For Each sFileName In sFiles
                    Console.WriteLine(sFileName)
                    If IO.File.Exists(sFileName) = False Then
                        Exit Sub
                    End If
                    Select Case IO.Path.GetExtension(sFileName).ToLower
                        Case ".dot", ".dotx"
                            If Me.rdoWord.Checked Then
                                Try
                                    My.Computer.FileSystem.CopyFile(sFileName, _
                                                pb_typSubject.sTempDir & "\word\" & IO.Path.GetFileName(sFileName), _
                                                UIOption.AllDialogs, UICancelOption.DoNothing)
                                Catch ex As Exception

                                End Try
                            End If
                        Case ".jtt", ".jttc"
                            If Me.rdoIchitaro.Checked Then
                                Try
                                    My.Computer.FileSystem.CopyFile(sFileName, _
                                                pb_typSubject.sTempDir & "\ICHITARO\" & IO.Path.GetFileName(sFileName), _
                                                UIOption.AllDialogs, UICancelOption.DoNothing)
                                Catch ex As Exception

                                End Try
                            End If
                        Case Else
                            Exit Sub
                    End Select
                Next

                'テンプレートリストの更新

                If Me.rdoWord.Checked Then
                    GetTemplateList(Me.lstSelectFormat, "Word")
                Else
                    GetTemplateList(Me.lstSelectFormat, "Ichitaro")
                End If
                With Me.lstSelectFormat
                    Dim i As Integer

                    .SelectedIndex = 0
                    If Not IsNothing(pb_typSubject.sDefaultTemplate) Then
                        For i = 0 To .Items.Count - 1
                            If pb_typSubject.sDefaultTemplate = .Items.Item(i) Then
                                .SelectedIndex = i
                                Exit For
                            End If
                        Next
                    End If
                End With
            End If

        End With

    End Sub

    ''' <summary>
    ''' Sends the selected template to the recycle bin from the folder of the checked application,
    ''' after a confirmation whose default button is Cancel. ContextMenuStripPaperFormat_Opening
    ''' decides whether this item can be reached.
    ''' </summary>
    Private Sub ToolStripMenuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemDelete.Click
        Dim sFileName As String

        sFileName = lstSelectFormat.SelectedItem

        Select Case MessageBox.Show("本当に「" & sFileName & "」を削除しますか？", "確認", _
                MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Case Windows.Forms.DialogResult.OK
                If Me.rdoWord.Checked Then
                    Try
                        ' The list is reloaded only after a successful delete. An exception skips
                        ' the refresh and is swallowed, and a cancel in the shell dialog does
                        ' nothing.
                        My.Computer.FileSystem.DeleteFile( _
                                    pb_typSubject.sTempDir & "\word\" & sFileName, _
                                    UIOption.AllDialogs, RecycleOption.SendToRecycleBin, UICancelOption.DoNothing)

                        GetTemplateList(Me.lstSelectFormat, "Word")

                        With Me.lstSelectFormat
                            Dim i As Integer

                            .SelectedIndex = 0
                            If Not IsNothing(pb_typSubject.sDefaultTemplate) Then
                                For i = 0 To .Items.Count - 1
                                    If pb_typSubject.sDefaultTemplate = .Items.Item(i) Then
                                        .SelectedIndex = i
                                        Exit For
                                    End If
                                Next
                            End If
                        End With

                    Catch ex As Exception

                    End Try
                Else
                    Try
                        My.Computer.FileSystem.DeleteFile( _
                                    pb_typSubject.sTempDir & "\ICHITARO\" & sFileName, _
                                    UIOption.AllDialogs, RecycleOption.SendToRecycleBin, UICancelOption.DoNothing)

                        GetTemplateList(Me.lstSelectFormat, "Ichitaro")

                        With Me.lstSelectFormat
                            Dim i As Integer

                            .SelectedIndex = 0
                            If Not IsNothing(pb_typSubject.sDefaultTemplate) Then
                                For i = 0 To .Items.Count - 1
                                    If pb_typSubject.sDefaultTemplate = .Items.Item(i) Then
                                        .SelectedIndex = i
                                        Exit For
                                    End If
                                Next
                            End If
                        End With

                    Catch ex As Exception

                    End Try

                End If
        End Select

    End Sub

    ''' <summary>
    ''' Delete is disabled for the default template, for built-in templates and when nothing is
    ''' selected. The built-in check runs even when sDefaultTemplate is not set.
    ''' </summary>
    Private Sub ContextMenuStripPaperFormat_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripPaperFormat.Opening
        Dim bFlag As Boolean
        Dim sSysFile As String
        Dim sSelected As String

        ' SelectedItem is Nothing when the list has no selection, and bFlag captures that before
        ' any comparison.
        sSelected = lstSelectFormat.SelectedItem
        bFlag = Not IsNothing(sSelected)
        If bFlag Then
            If pb_typSubject.sDefaultTemplate = sSelected Then
                bFlag = False
            Else
                ' Each built-in name has its extension swapped for the checked application's and
                ' is compared without regard to case; for example, a built-in B4横.dot also
                ' protects b4横.jtt while Ichitaro is selected.
                For Each sSysFile In pv_csSystemTemplate
                    If Me.rdoWord.Checked Then
                        If (IO.Path.GetFileNameWithoutExtension(sSysFile) & ".dot").ToLower = sSelected.ToLower Then
                            bFlag = False
                            Exit For
                        End If
                    Else
                        If (IO.Path.GetFileNameWithoutExtension(sSysFile) & ".jtt").ToLower = sSelected.ToLower Then
                            bFlag = False
                            Exit For
                        End If
                    End If
                Next
            End If
        End If
        ' The item is looked up by name, so renaming ToolStripMenuItemDelete in the designer
        ' requires changing this string to match.
        Me.ContextMenuStripPaperFormat.Items.Item("ToolStripMenuItemDelete").Enabled = bFlag
    End Sub

End Class
