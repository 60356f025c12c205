Imports Microsoft.Win32

''' <summary>
''' 設定（レジストリ HKEY_CURRENT_USER\Software\CT2013E）の読み書きと、オプション画面の表示
''' </summary>
Module modConfig

    'オプション画面のコントロール（frmOption.GetFormObject が設定する）
    Public Structure ConfigOption
        ''' <summary>
        ''' Every field holds a reference to a form control, so a copy of this structure passed
        ''' ByVal still reads and sets the real controls on the option form.
        ''' </summary>
        Dim txtDataDir As TextBox
        Dim rdoWord As RadioButton
        Dim rdoIchitaro As RadioButton
        Dim rdoAuto As RadioButton
        Dim rdoManual As RadioButton
        Dim chkHistory As CheckBox
        Dim lstSelectFormat As ListBox
        Dim rdoUnitChuu As RadioButton
        Dim rdoUnitDai As RadioButton
        Dim rdoKougo As RadioButton
        Dim rdoToiSonota As RadioButton
        Dim rdoBetubetu As RadioButton
        Dim chkInfoToi As CheckBox
        Dim chkInfoAns As CheckBox
        Dim chkInfoExp As CheckBox
        Dim chkInfoFileNo As CheckBox
        Dim chkInfoNendo As CheckBox
        Dim chkInfoSetumon As CheckBox
        Dim chkInfoTangen As CheckBox
        Dim chkInfoMemo As CheckBox
        Dim chkInfoJoken As CheckBox
        Dim chkInfoBunrui As CheckBox
        Dim chkInfoBikou As CheckBox
    End Structure

    '科目・ユーザーの設定
    Public Structure Subject
        Dim sUserLevel As String        'ユーザーレベル（normal / admin）
        Dim sSubjectCodeSub As String   '科目コード（データフォルダの確認に使う）
        Dim sTempDir As String          'テンプレートフォルダ
        Dim sDefaultTemplate As String  '既定のテンプレート
    End Structure

    ''' <summary>
    ''' Filled by ReadRegistry and read by GetTemplateList (sTempDir) and SetConfigOption
    ''' (sDefaultTemplate), so ReadRegistry must run first; otherwise sTempDir is Nothing and the
    ''' folder path becomes just "\word\".
    ''' </summary>
    Public pb_typSubject As Subject
    ''' <summary>
    ''' Set by WriteRegistry so its caller can tell whether saving worked; it is True only after
    ''' every value was written and the key closed.
    ''' </summary>
    Public pb_bConfigWriteSuccess As Boolean
    Public pb_bChangeConfigFlag As Boolean

    ''' <summary>
    ''' Must stay equal to csRegKey in the test helper, which deletes and refills this same key.
    ''' </summary>
    Private Const pv_csRegKey As String = "Software\CT2013E"
    ''' <summary>
    ''' Button message sent by SetShieldIconButton.
    ''' </summary>
    Private Const BCM_SETSHIELD As Integer = &H160C
    Private Declare Auto Function SendMessage Lib "USER32.DLL" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    'レジストリから科目・ユーザーの設定を読み込む（ないものは既定値）
    Public Sub ReadRegistry()
        ' CreateSubKey opens the key or creates it empty, so on a first run every GetValue returns
        ' the default given here.
        Dim oKey As RegistryKey = Registry.CurrentUser.CreateSubKey(pv_csRegKey)

        With pb_typSubject
            .sUserLevel = oKey.GetValue("UserLevel", "normal")
            .sSubjectCodeSub = oKey.GetValue("SubjectCode", "E")
            'テンプレートフォルダの既定は exe と同じ場所の Template
            .sTempDir = oKey.GetValue("TempDir", IO.Path.Combine(IO.Path.GetDirectoryName(GetType(modConfig).Assembly.Location), "Template"))
            .sDefaultTemplate = oKey.GetValue("DefaultTemplate", "A4縦.dot")
        End With
        oKey.Close()
    End Sub

    '保存された設定をオプション画面に表示する（保存がなければデザイナの既定値）
    Public Sub SetConfigOption(ByVal typConfigOption As ConfigOption)
        ' Each control's current value is passed as the default, so a setting never saved keeps
        ' what the designer set.
        Dim oKey As RegistryKey = Registry.CurrentUser.CreateSubKey(pv_csRegKey)
        Dim chkInfo As CheckBox
        Dim i As Integer

        With typConfigOption
            .txtDataDir.Text = oKey.GetValue("DataDir", .txtDataDir.Text)
            ' Any value other than "Ichitaro", including a missing one, means Word; the template
            ' list is filled here because the selection loop below needs its items.
            If oKey.GetValue("WordPro", "Word") = "Ichitaro" Then
                .rdoIchitaro.Checked = True
                GetTemplateList(.lstSelectFormat, "Ichitaro")
            Else
                .rdoWord.Checked = True
                GetTemplateList(.lstSelectFormat, "Word")
            End If
            ' Only the exact string "Manual" picks manual; anything else falls back to auto.
            If oKey.GetValue("MakeTest", "Auto") = "Manual" Then .rdoManual.Checked = True Else .rdoAuto.Checked = True
            .chkHistory.Checked = oKey.GetValue("History", .chkHistory.Checked)
            If oKey.GetValue("OutputUnit", "Chuu") = "Dai" Then .rdoUnitDai.Checked = True Else .rdoUnitChuu.Checked = True
            '出力順序のボタンの CheckedChanged で見本（ViewOutputLayout）が表示される
            Select Case oKey.GetValue("OutputOrder", 1)
                Case 2
                    .rdoToiSonota.Checked = True
                Case 3
                    .rdoBetubetu.Checked = True
                Case Else
                    ' A saved value of 1, a missing value, or any number other than 2 or 3 selects
                    ' the alternating order.
                    .rdoKougo.Checked = True
            End Select
            ' Values are keyed by control name, so renaming a checkbox loses its saved value.
            For Each chkInfo In GetInfoCheckBoxes(typConfigOption)
                chkInfo.Checked = oKey.GetValue(chkInfo.Name, chkInfo.Checked)
            Next

            '既定のテンプレートを選択する（リストになければ先頭）
            If .lstSelectFormat.Items.Count > 0 Then .lstSelectFormat.SelectedIndex = 0
            ' Index 0 is preselected first, so a default not in the list leaves the first item;
            ' e.g. default "A4縦.dot" found at index 3 selects 3, and an empty list selects
            ' nothing.
            For i = 0 To .lstSelectFormat.Items.Count - 1
                If pb_typSubject.sDefaultTemplate = .lstSelectFormat.Items.Item(i) Then
                    .lstSelectFormat.SelectedIndex = i
                    Exit For
                End If
            Next
        End With
        oKey.Close()
    End Sub

    'オプション画面の設定をレジストリに書き込む（選択中のテンプレートが既定になる）
    Public Sub WriteRegistry(ByVal typConfigOption As ConfigOption)
        Dim oKey As RegistryKey
        Dim chkInfo As CheckBox

        Try
            ' A failure in CreateSubKey or any SetValue jumps to Catch, shows the message and
            ' leaves the success flag False.
            oKey = Registry.CurrentUser.CreateSubKey(pv_csRegKey)
            With typConfigOption
                oKey.SetValue("DataDir", .txtDataDir.Text)
                oKey.SetValue("WordPro", IIf(.rdoIchitaro.Checked, "Ichitaro", "Word"))
                oKey.SetValue("MakeTest", IIf(.rdoManual.Checked, "Manual", "Auto"))
                oKey.SetValue("History", .chkHistory.Checked)
                oKey.SetValue("OutputUnit", IIf(.rdoUnitDai.Checked, "Dai", "Chuu"))
                ' Order codes mirror SetConfigOption: 3 for separate, 2 for questions first,
                ' otherwise 1.
                oKey.SetValue("OutputOrder", IIf(.rdoBetubetu.Checked, 3, IIf(.rdoToiSonota.Checked, 2, 1)))
                For Each chkInfo In GetInfoCheckBoxes(typConfigOption)
                    oKey.SetValue(chkInfo.Name, chkInfo.Checked)
                Next
                ' With nothing selected the previously saved DefaultTemplate is left unchanged.
                If Not IsNothing(.lstSelectFormat.SelectedItem) Then
                    oKey.SetValue("DefaultTemplate", .lstSelectFormat.SelectedItem)
                End If
            End With
            oKey.Close()
            pb_bConfigWriteSuccess = True

        Catch ex As Exception
            pb_bConfigWriteSuccess = False
            MsgBox("設定を保存できませんでした。" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "エラー")
        End Try
    End Sub

    'テスト出力情報のチェックボックス（コントロール名で保存する）
    Private Function GetInfoCheckBoxes(ByVal typConfigOption As ConfigOption) As CheckBox()
        With typConfigOption
            ' SetConfigOption and WriteRegistry both loop over this array, so adding a checkbox
            ' here makes it both load and save.
            Return New CheckBox() {.chkInfoToi, .chkInfoAns, .chkInfoExp, .chkInfoFileNo, .chkInfoNendo, _
                        .chkInfoSetumon, .chkInfoTangen, .chkInfoMemo, .chkInfoJoken, .chkInfoBunrui, .chkInfoBikou}
        End With
    End Function

    'テンプレートフォルダ（word / ICHITARO）のテンプレート名をリストに表示する
    Public Sub GetTemplateList(ByVal lstSelectFormat As ListBox, ByVal sWordPro As String)
        Dim sFiles() As String
        Dim sFileName As String
        Dim sExt() As String

        ' Any value other than "Word" reads the ICHITARO folder; Directory.GetFiles throws if the
        ' folder is missing, and nothing here catches it.
        If sWordPro = "Word" Then
            sFiles = IO.Directory.GetFiles(pb_typSubject.sTempDir & "\word\")
            sExt = New String() {".dot", ".dotx"}
        Else
            sFiles = IO.Directory.GetFiles(pb_typSubject.sTempDir & "\ICHITARO\")
            sExt = New String() {".jtt", ".jttc"}
        End If
        ' Ordinal sort compares code units, so "A4..." precedes "B5..." and the order does not
        ' depend on the culture.
        Array.Sort(sFiles, StringComparer.Ordinal)

        lstSelectFormat.Items.Clear()
        For Each sFileName In sFiles
            ' The extension is lowercased first, so "X.DOT" is listed like "X.dot"; files such as
            ' ".txt" are skipped.
            If Array.IndexOf(sExt, IO.Path.GetExtension(sFileName).ToLower) >= 0 Then
                lstSelectFormat.Items.Add(IO.Path.GetFileName(sFileName))
            End If
        Next
    End Sub

    'テスト出力順序の見本を表示する（1:交互 2:問題・その他 3:別々）
    Public Sub ViewOutputLayout(ByVal rchJunjoSample As RichTextBox, ByVal nLayout As Integer)
        Dim sOrder() As String
        Dim sItem As String
        Dim sText As String = ""

        ' 1 and 2 pick their orders; 3 and any other number show the separate order.
        Select Case nLayout
            Case 1
                sOrder = New String() {"問題１", "解答１", "解説１", "問題２", "解答２", "解説２"}
            Case 2
                sOrder = New String() {"問題１", "問題２", "解答１", "解説１", "解答２", "解説２"}
            Case Else
                sOrder = New String() {"問題１", "問題２", "解答１", "解答２", "解説１", "解説２"}
        End Select
        For Each sItem In sOrder
            ' Each item adds a heading line and a dotted line, so six items make twelve lines.
            sText = sText & "【" & sItem & "】" & vbLf & "・・・・・・・・・・" & vbLf
        Next
        '折り返さずに表示する（lBoxJunjoSample と同じ見た目）
        rchJunjoSample.WordWrap = False
        ' The last vbLf is trimmed so no empty line follows the final dotted line.
        rchJunjoSample.Text = sText.TrimEnd(vbLf)
    End Sub

    'ボタンに管理者の盾アイコンを付ける
    Public Sub SetShieldIconButton(ByVal hWnd As IntPtr)
        ' wParam 0 and lParam 1 turn the shield on; hWnd must be a button's handle.
        SendMessage(hWnd, BCM_SETSHIELD, IntPtr.Zero, New IntPtr(1))
    End Sub

End Module
