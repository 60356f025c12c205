Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnSakuinWn.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinWn.TabIndex = 45
        Me.btnSakuinWn.Text = "ん"
        Me.btnSakuinWn.UseVisualStyleBackColor = True
        '
        'btnSakuinWo
        '
        Me.btnSakuinWo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinWo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinWo.Location = New System.Drawing.Point(87, 183)
        Me.btnSakuinWo.Name = "btnSakuinWo"
        Me.btnSakuinWo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinWo.TabIndex = 44
        Me.btnSakuinWo.Text = "を"
        Me.btnSakuinWo.UseVisualStyleBackColor = True
        '
        'btnSakuinWa
        '
        Me.btnSakuinWa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinWa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinWa.Location = New System.Drawing.Point(5, 183)
        Me.btnSakuinWa.Name = "btnSakuinWa"
        Me.btnSakuinWa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinWa.TabIndex = 43
        Me.btnSakuinWa.Text = "わ"
        Me.btnSakuinWa.UseVisualStyleBackColor = True
        '
        'btnSakuinRo
        '
        Me.btnSakuinRo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinRo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinRo.Location = New System.Drawing.Point(169, 163)
        Me.btnSakuinRo.Name = "btnSakuinRo"
        Me.btnSakuinRo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinRo.TabIndex = 42
        Me.btnSakuinRo.Text = "ろ"
        Me.btnSakuinRo.UseVisualStyleBackColor = True
        '
        'btnSakuinRe
        '
        Me.btnSakuinRe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinRe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinRe.Location = New System.Drawing.Point(128, 163)
        Me.btnSakuinRe.Name = "btnSakuinRe"
        Me.btnSakuinRe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinRe.TabIndex = 41
        Me.btnSakuinRe.Text = "れ"
        Me.btnSakuinRe.UseVisualStyleBackColor = True
        '
        'btnSakuinRu
        '
        Me.btnSakuinRu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinRu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinRu.Location = New System.Drawing.Point(87, 163)
        Me.btnSakuinRu.Name = "btnSakuinRu"
        Me.btnSakuinRu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinRu.TabIndex = 40
        Me.btnSakuinRu.Text = "る"
        Me.btnSakuinRu.UseVisualStyleBackColor = True
        '
        'btnSakuinRi
        '
        Me.btnSakuinRi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinRi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinRi.Location = New System.Drawing.Point(46, 163)
        Me.btnSakuinRi.Name = "btnSakuinRi"
        Me.btnSakuinRi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinRi.TabIndex = 39
        Me.btnSakuinRi.Text = "り"
        Me.btnSakuinRi.UseVisualStyleBackColor = True
        '
        'btnSakuinRa
        '
        Me.btnSakuinRa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinRa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinRa.Location = New System.Drawing.Point(5, 163)
        Me.btnSakuinRa.Name = "btnSakuinRa"
        Me.btnSakuinRa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinRa.TabIndex = 38
        Me.btnSakuinRa.Text = "ら"
        Me.btnSakuinRa.UseVisualStyleBackColor = True
        '
        'btnSakuinYo
        '
        Me.btnSakuinYo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinYo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinYo.Location = New System.Drawing.Point(169, 143)
        Me.btnSakuinYo.Name = "btnSakuinYo"
        Me.btnSakuinYo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinYo.TabIndex = 37
        Me.btnSakuinYo.Text = "よ"
        Me.btnSakuinYo.UseVisualStyleBackColor = True
        '
        'btnSakuinYu
        '
        Me.btnSakuinYu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinYu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinYu.Location = New System.Drawing.Point(87, 143)
        Me.btnSakuinYu.Name = "btnSakuinYu"
        Me.btnSakuinYu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinYu.TabIndex = 36
        Me.btnSakuinYu.Text = "ゆ"
        Me.btnSakuinYu.UseVisualStyleBackColor = True
        '
        'btnSakuinYa
        '
        Me.btnSakuinYa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinYa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinYa.Location = New System.Drawing.Point(5, 143)
        Me.btnSakuinYa.Name = "btnSakuinYa"
        Me.btnSakuinYa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinYa.TabIndex = 35
        Me.btnSakuinYa.Text = "や"
        Me.btnSakuinYa.UseVisualStyleBackColor = True
        '
        'btnSakuinMo
        '
        Me.btnSakuinMo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinMo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinMo.Location = New System.Drawing.Point(169, 123)
        Me.btnSakuinMo.Name = "btnSakuinMo"
        Me.btnSakuinMo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinMo.TabIndex = 34
        Me.btnSakuinMo.Text = "も"
        Me.btnSakuinMo.UseVisualStyleBackColor = True
        '
        'btnSakuinMe
        '
        Me.btnSakuinMe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinMe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinMe.Location = New System.Drawing.Point(128, 123)
        Me.btnSakuinMe.Name = "btnSakuinMe"
        Me.btnSakuinMe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinMe.TabIndex = 33
        Me.btnSakuinMe.Text = "め"
        Me.btnSakuinMe.UseVisualStyleBackColor = True
        '
        'btnSakuinMu
        '
        Me.btnSakuinMu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinMu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinMu.Location = New System.Drawing.Point(87, 123)
        Me.btnSakuinMu.Name = "btnSakuinMu"
        Me.btnSakuinMu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinMu.TabIndex = 32
        Me.btnSakuinMu.Text = "む"
        Me.btnSakuinMu.UseVisualStyleBackColor = True
        '
        'btnSakuinMi
        '
        Me.btnSakuinMi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinMi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinMi.Location = New System.Drawing.Point(46, 123)
        Me.btnSakuinMi.Name = "btnSakuinMi"
        Me.btnSakuinMi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinMi.TabIndex = 31
        Me.btnSakuinMi.Text = "み"
        Me.btnSakuinMi.UseVisualStyleBackColor = True
        '
        'btnSakuinMa
        '
        Me.btnSakuinMa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinMa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinMa.Location = New System.Drawing.Point(5, 123)
        Me.btnSakuinMa.Name = "btnSakuinMa"
        Me.btnSakuinMa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinMa.TabIndex = 30
        Me.btnSakuinMa.Text = "ま"
        Me.btnSakuinMa.UseVisualStyleBackColor = True
        '
        'btnSakuinHo
        '
        Me.btnSakuinHo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinHo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinHo.Location = New System.Drawing.Point(169, 103)
        Me.btnSakuinHo.Name = "btnSakuinHo"
        Me.btnSakuinHo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinHo.TabIndex = 29
        Me.btnSakuinHo.Text = "ほ"
        Me.btnSakuinHo.UseVisualStyleBackColor = True
        '
        'btnSakuinHe
        '
        Me.btnSakuinHe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinHe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinHe.Location = New System.Drawing.Point(128, 103)
        Me.btnSakuinHe.Name = "btnSakuinHe"
        Me.btnSakuinHe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinHe.TabIndex = 28
        Me.btnSakuinHe.Text = "へ"
        Me.btnSakuinHe.UseVisualStyleBackColor = True
        '
        'btnSakuinHu
        '
        Me.btnSakuinHu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinHu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinHu.Location = New System.Drawing.Point(87, 103)
        Me.btnSakuinHu.Name = "btnSakuinHu"
        Me.btnSakuinHu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinHu.TabIndex = 27
        Me.btnSakuinHu.Text = "ふ"
        Me.btnSakuinHu.UseVisualStyleBackColor = True
        '
        'btnSakuinHi
        '
        Me.btnSakuinHi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinHi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinHi.Location = New System.Drawing.Point(46, 103)
        Me.btnSakuinHi.Name = "btnSakuinHi"
        Me.btnSakuinHi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinHi.TabIndex = 26
        Me.btnSakuinHi.Text = "ひ"
        Me.btnSakuinHi.UseVisualStyleBackColor = True
        '
        'btnSakuinHa
        '
        Me.btnSakuinHa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinHa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinHa.Location = New System.Drawing.Point(5, 103)
        Me.btnSakuinHa.Name = "btnSakuinHa"
        Me.btnSakuinHa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinHa.TabIndex = 25
        Me.btnSakuinHa.Text = "は"
        Me.btnSakuinHa.UseVisualStyleBackColor = True
        '
        'btnSakuinNo
        '
        Me.btnSakuinNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinNo.Location = New System.Drawing.Point(169, 83)
        Me.btnSakuinNo.Name = "btnSakuinNo"
        Me.btnSakuinNo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinNo.TabIndex = 24
        Me.btnSakuinNo.Text = "の"
        Me.btnSakuinNo.UseVisualStyleBackColor = True
        '
        'btnSakuinNe
        '
        Me.btnSakuinNe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinNe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinNe.Location = New System.Drawing.Point(128, 83)
        Me.btnSakuinNe.Name = "btnSakuinNe"
        Me.btnSakuinNe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinNe.TabIndex = 23
        Me.btnSakuinNe.Text = "ね"
        Me.btnSakuinNe.UseVisualStyleBackColor = True
        '
        'btnSakuinNu
        '
        Me.btnSakuinNu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinNu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinNu.Location = New System.Drawing.Point(87, 83)
        Me.btnSakuinNu.Name = "btnSakuinNu"
        Me.btnSakuinNu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinNu.TabIndex = 22
        Me.btnSakuinNu.Text = "ぬ"
        Me.btnSakuinNu.UseVisualStyleBackColor = True
        '
        'btnSakuinNi
        '
        Me.btnSakuinNi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinNi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinNi.Location = New System.Drawing.Point(46, 83)
        Me.btnSakuinNi.Name = "btnSakuinNi"
        Me.btnSakuinNi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinNi.TabIndex = 21
        Me.btnSakuinNi.Text = "に"
        Me.btnSakuinNi.UseVisualStyleBackColor = True
        '
        'btnSakuinNa
        '
        Me.btnSakuinNa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinNa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinNa.Location = New System.Drawing.Point(5, 83)
        Me.btnSakuinNa.Name = "btnSakuinNa"
        Me.btnSakuinNa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinNa.TabIndex = 20
        Me.btnSakuinNa.Text = "な"
        Me.btnSakuinNa.UseVisualStyleBackColor = True
        '
        'btnSakuinTo
        '
        Me.btnSakuinTo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinTo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinTo.Location = New System.Drawing.Point(169, 63)
        Me.btnSakuinTo.Name = "btnSakuinTo"
        Me.btnSakuinTo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinTo.TabIndex = 19
        Me.btnSakuinTo.Text = "と"
        Me.btnSakuinTo.UseVisualStyleBackColor = True
        '
        'btnSakuinTe
        '
        Me.btnSakuinTe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinTe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinTe.Location = New System.Drawing.Point(128, 63)
        Me.btnSakuinTe.Name = "btnSakuinTe"
        Me.btnSakuinTe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinTe.TabIndex = 18
        Me.btnSakuinTe.Text = "て"
        Me.btnSakuinTe.UseVisualStyleBackColor = True
        '
        'btnSakuinTu
        '
        Me.btnSakuinTu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinTu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinTu.Location = New System.Drawing.Point(87, 63)
        Me.btnSakuinTu.Name = "btnSakuinTu"
        Me.btnSakuinTu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinTu.TabIndex = 17
        Me.btnSakuinTu.Text = "つ"
        Me.btnSakuinTu.UseVisualStyleBackColor = True
        '
        'btnSakuinTi
        '
        Me.btnSakuinTi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinTi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinTi.Location = New System.Drawing.Point(46, 63)
        Me.btnSakuinTi.Name = "btnSakuinTi"
        Me.btnSakuinTi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinTi.TabIndex = 16
        Me.btnSakuinTi.Text = "ち"
        Me.btnSakuinTi.UseVisualStyleBackColor = True
        '
        'btnSakuinTa
        '
        Me.btnSakuinTa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinTa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinTa.Location = New System.Drawing.Point(5, 63)
        Me.btnSakuinTa.Name = "btnSakuinTa"
        Me.btnSakuinTa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinTa.TabIndex = 15
        Me.btnSakuinTa.Text = "た"
        Me.btnSakuinTa.UseVisualStyleBackColor = True
        '
        'btnSakuinSo
        '
        Me.btnSakuinSo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinSo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinSo.Location = New System.Drawing.Point(169, 43)
        Me.btnSakuinSo.Name = "btnSakuinSo"
        Me.btnSakuinSo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinSo.TabIndex = 14
        Me.btnSakuinSo.Text = "そ"
        Me.btnSakuinSo.UseVisualStyleBackColor = True
        '
        'btnSakuinSe
        '
        Me.btnSakuinSe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinSe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinSe.Location = New System.Drawing.Point(128, 43)
        Me.btnSakuinSe.Name = "btnSakuinSe"
        Me.btnSakuinSe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinSe.TabIndex = 13
        Me.btnSakuinSe.Text = "せ"
        Me.btnSakuinSe.UseVisualStyleBackColor = True
        '
        'btnSakuinSu
        '
        Me.btnSakuinSu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinSu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinSu.Location = New System.Drawing.Point(87, 43)
        Me.btnSakuinSu.Name = "btnSakuinSu"
        Me.btnSakuinSu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinSu.TabIndex = 12
        Me.btnSakuinSu.Text = "す"
        Me.btnSakuinSu.UseVisualStyleBackColor = True
        '
        'btnSakuinSi
        '
        Me.btnSakuinSi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinSi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinSi.Location = New System.Drawing.Point(46, 43)
        Me.btnSakuinSi.Name = "btnSakuinSi"
        Me.btnSakuinSi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinSi.TabIndex = 11
        Me.btnSakuinSi.Text = "し"
        Me.btnSakuinSi.UseVisualStyleBackColor = True
        '
        'btnSakuinSa
        '
        Me.btnSakuinSa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinSa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinSa.Location = New System.Drawing.Point(5, 43)
        Me.btnSakuinSa.Name = "btnSakuinSa"
        Me.btnSakuinSa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinSa.TabIndex = 10
        Me.btnSakuinSa.Text = "さ"
        Me.btnSakuinSa.UseVisualStyleBackColor = True
        '
        'btnSakuinKo
        '
        Me.btnSakuinKo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinKo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinKo.Location = New System.Drawing.Point(169, 23)
        Me.btnSakuinKo.Name = "btnSakuinKo"
        Me.btnSakuinKo.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinKo.TabIndex = 9
        Me.btnSakuinKo.Text = "こ"
        Me.btnSakuinKo.UseVisualStyleBackColor = True
        '
        'btnSakuinKe
        '
        Me.btnSakuinKe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinKe.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinKe.Location = New System.Drawing.Point(128, 23)
        Me.btnSakuinKe.Name = "btnSakuinKe"
        Me.btnSakuinKe.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinKe.TabIndex = 8
        Me.btnSakuinKe.Text = "け"
        Me.btnSakuinKe.UseVisualStyleBackColor = True
        '
        'btnSakuinKu
        '
        Me.btnSakuinKu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinKu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinKu.Location = New System.Drawing.Point(87, 23)
        Me.btnSakuinKu.Name = "btnSakuinKu"
        Me.btnSakuinKu.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinKu.TabIndex = 7
        Me.btnSakuinKu.Text = "く"
        Me.btnSakuinKu.UseVisualStyleBackColor = True
        '
        'btnSakuinKi
        '
        Me.btnSakuinKi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinKi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinKi.Location = New System.Drawing.Point(46, 23)
        Me.btnSakuinKi.Name = "btnSakuinKi"
        Me.btnSakuinKi.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinKi.TabIndex = 6
        Me.btnSakuinKi.Text = "き"
        Me.btnSakuinKi.UseVisualStyleBackColor = True
        '
        'btnSakuinKa
        '
        Me.btnSakuinKa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinKa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinKa.Location = New System.Drawing.Point(5, 23)
        Me.btnSakuinKa.Name = "btnSakuinKa"
        Me.btnSakuinKa.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinKa.TabIndex = 5
        Me.btnSakuinKa.Text = "か"
        Me.btnSakuinKa.UseVisualStyleBackColor = True
        '
        'btnSakuinO
        '
        Me.btnSakuinO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinO.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinO.Location = New System.Drawing.Point(169, 3)
        Me.btnSakuinO.Name = "btnSakuinO"
        Me.btnSakuinO.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinO.TabIndex = 4
        Me.btnSakuinO.Text = "お"
        Me.btnSakuinO.UseVisualStyleBackColor = True
        '
        'btnSakuinE
        '
        Me.btnSakuinE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinE.Location = New System.Drawing.Point(128, 3)
        Me.btnSakuinE.Name = "btnSakuinE"
        Me.btnSakuinE.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinE.TabIndex = 3
        Me.btnSakuinE.Text = "え"
        Me.btnSakuinE.UseVisualStyleBackColor = True
        '
        'btnSakuinU
        '
        Me.btnSakuinU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinU.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinU.Location = New System.Drawing.Point(87, 3)
        Me.btnSakuinU.Name = "btnSakuinU"
        Me.btnSakuinU.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinU.TabIndex = 2
        Me.btnSakuinU.Text = "う"
        Me.btnSakuinU.UseVisualStyleBackColor = True
        '
        'btnSakuinI
        '
        Me.btnSakuinI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinI.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinI.Location = New System.Drawing.Point(46, 3)
        Me.btnSakuinI.Name = "btnSakuinI"
        Me.btnSakuinI.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinI.TabIndex = 1
        Me.btnSakuinI.Text = "い"
        Me.btnSakuinI.UseVisualStyleBackColor = True
        '
        'btnSakuinA
        '
        Me.btnSakuinA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinA.Location = New System.Drawing.Point(5, 3)
        Me.btnSakuinA.Name = "btnSakuinA"
        Me.btnSakuinA.Size = New System.Drawing.Size(39, 19)
        Me.btnSakuinA.TabIndex = 0
        Me.btnSakuinA.Text = "あ"
        Me.btnSakuinA.UseVisualStyleBackColor = True
        '
        'splLeftMid
        '
        Me.splLeftMid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.splLeftMid.Dock = System.Windows.Forms.DockStyle.Top
        Me.splLeftMid.Enabled = False
        Me.splLeftMid.Location = New System.Drawing.Point(0, 24)
        Me.splLeftMid.Margin = New System.Windows.Forms.Padding(2)
        Me.splLeftMid.Name = "splLeftMid"
        Me.splLeftMid.Size = New System.Drawing.Size(226, 2)
        Me.splLeftMid.TabIndex = 1
        Me.splLeftMid.TabStop = False
        '
        'PanelLeftTop
        '
        Me.PanelLeftTop.BackgroundImage = CType(resources.GetObject("PanelLeftTop.BackgroundImage"), System.Drawing.Image)
        Me.PanelLeftTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelLeftTop.Controls.Add(Me.Panel5)
        Me.PanelLeftTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelLeftTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelLeftTop.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLeftTop.Name = "PanelLeftTop"
        Me.PanelLeftTop.Size = New System.Drawing.Size(226, 24)
        Me.PanelLeftTop.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.btnJKBack2)
        Me.Panel5.Controls.Add(Me.btnClearJoken2)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(226, 24)
        Me.Panel5.TabIndex = 12
        '
        'btnJKBack2
        '
        Me.btnJKBack2.BackColor = System.Drawing.Color.Transparent
        Me.btnJKBack2.BackgroundImage = CType(resources.GetObject("btnJKBack2.BackgroundImage"), System.Drawing.Image)
        Me.btnJKBack2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnJKBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKBack2.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnJKBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnJKBack2.Location = New System.Drawing.Point(116, 0)
        Me.btnJKBack2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKBack2.Name = "btnJKBack2"
        Me.btnJKBack2.Size = New System.Drawing.Size(44, 20)
        Me.btnJKBack2.TabIndex = 14
        Me.btnJKBack2.UseVisualStyleBackColor = False
        '
        'btnClearJoken2
        '
        Me.btnClearJoken2.BackColor = System.Drawing.Color.Transparent
        Me.btnClearJoken2.BackgroundImage = CType(resources.GetObject("btnClearJoken2.BackgroundImage"), System.Drawing.Image)
        Me.btnClearJoken2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClearJoken2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearJoken2.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClearJoken2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClearJoken2.Location = New System.Drawing.Point(160, 0)
        Me.btnClearJoken2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnClearJoken2.Name = "btnClearJoken2"
        Me.btnClearJoken2.Size = New System.Drawing.Size(62, 20)
        Me.btnClearJoken2.TabIndex = 13
        Me.btnClearJoken2.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(8, 1)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(84, 18)
        Me.PictureBox4.TabIndex = 12
        Me.PictureBox4.TabStop = False
        '
        'splLeft
        '
        Me.splLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.splLeft.Enabled = False
        Me.splLeft.Location = New System.Drawing.Point(226, 1)
        Me.splLeft.Margin = New System.Windows.Forms.Padding(2)
        Me.splLeft.Name = "splLeft"
        Me.splLeft.Size = New System.Drawing.Size(2, 642)
        Me.splLeft.TabIndex = 5
        Me.splLeft.TabStop = False
        '
        'PanelRight
        '
        Me.PanelRight.Controls.Add(Me.PanelRightBtm)
        Me.PanelRight.Controls.Add(Me.PanelRightTop)
        Me.PanelRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelRight.Location = New System.Drawing.Point(787, 1)
        Me.PanelRight.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelRight.Name = "PanelRight"
        Me.PanelRight.Size = New System.Drawing.Size(364, 642)
        Me.PanelRight.TabIndex = 6
        '
        'PanelRightBtm
        '
        Me.PanelRightBtm.BackColor = System.Drawing.Color.Silver
        Me.PanelRightBtm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelRightBtm.Controls.Add(Me.btnLockKaniHyouji)
        Me.PanelRightBtm.Controls.Add(Me.btnSizeKaniHyouji)
        Me.PanelRightBtm.Controls.Add(Me.TabCtrPreview)
        Me.PanelRightBtm.Controls.Add(Me.lblTitleSetsumon)
        Me.PanelRightBtm.Controls.Add(Me.lblTitleMondaiNaiyou)
        Me.PanelRightBtm.Controls.Add(Me.lblTitleFileNo)
        Me.PanelRightBtm.Controls.Add(Me.txtFileNo)
        Me.PanelRightBtm.Controls.Add(Me.txtSetsumon)
        Me.PanelRightBtm.Controls.Add(Me.txtMondaiNaiyou)
        Me.PanelRightBtm.Controls.Add(Me.txtKaniHyouji)
        Me.PanelRightBtm.Controls.Add(Me.txtPreTitle)
        Me.PanelRightBtm.Controls.Add(Me.lblTitleKanihyouji)
        Me.PanelRightBtm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRightBtm.Location = New System.Drawing.Point(0, 24)
        Me.PanelRightBtm.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelRightBtm.Name = "PanelRightBtm"
        Me.PanelRightBtm.Size = New System.Drawing.Size(364, 618)
        Me.PanelRightBtm.TabIndex = 4
        '
        'btnLockKaniHyouji
        '
        Me.btnLockKaniHyouji.BackColor = System.Drawing.Color.Transparent
        Me.btnLockKaniHyouji.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLockKaniHyouji.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLockKaniHyouji.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLockKaniHyouji.Location = New System.Drawing.Point(334, 100)
        Me.btnLockKaniHyouji.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLockKaniHyouji.Name = "btnLockKaniHyouji"
        Me.btnLockKaniHyouji.Size = New System.Drawing.Size(20, 20)
        Me.btnLockKaniHyouji.TabIndex = 81
        Me.btnLockKaniHyouji.UseVisualStyleBackColor = False
        '
        'btnSizeKaniHyouji
        '
        Me.btnSizeKaniHyouji.BackColor = System.Drawing.Color.Transparent
        Me.btnSizeKaniHyouji.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSizeKaniHyouji.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSizeKaniHyouji.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSizeKaniHyouji.Location = New System.Drawing.Point(314, 100)
        Me.btnSizeKaniHyouji.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSizeKaniHyouji.Name = "btnSizeKaniHyouji"
        Me.btnSizeKaniHyouji.Size = New System.Drawing.Size(20, 20)
        Me.btnSizeKaniHyouji.TabIndex = 80
        Me.btnSizeKaniHyouji.UseVisualStyleBackColor = False
        '
        'TabCtrPreview
        '
        Me.TabCtrPreview.Controls.Add(Me.TabPage4)
        Me.TabCtrPreview.Controls.Add(Me.TabPage5)
        Me.TabCtrPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabCtrPreview.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabCtrPreview.HotTrack = True
        Me.TabCtrPreview.ItemSize = New System.Drawing.Size(176, 20)
        Me.TabCtrPreview.Location = New System.Drawing.Point(0, 294)
        Me.TabCtrPreview.Margin = New System.Windows.Forms.Padding(2)
        Me.TabCtrPreview.Name = "TabCtrPreview"
        Me.TabCtrPreview.SelectedIndex = 0
        Me.TabCtrPreview.Size = New System.Drawing.Size(360, 320)
        Me.TabCtrPreview.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabCtrPreview.TabIndex = 79
        Me.TabCtrPreview.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.lblMdsiBunruiN3)
        Me.TabPage4.Controls.Add(Me.txtBunruiN2)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunruiN2)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunruiN5)
        Me.TabPage4.Controls.Add(Me.txtBunruiN1)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunruiN1)
        Me.TabPage4.Controls.Add(Me.txtBunruiN5)
        Me.TabPage4.Controls.Add(Me.txtBunruiN4)
        Me.TabPage4.Controls.Add(Me.txtBunruiN3)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunruiN4)
        Me.TabPage4.Controls.Add(Me.btnLockBikou)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunrui3)
        Me.TabPage4.Controls.Add(Me.txtBunrui2)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunrui2)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunrui5)
        Me.TabPage4.Controls.Add(Me.txtBunrui1)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunrui1)
        Me.TabPage4.Controls.Add(Me.txtBunrui5)
        Me.TabPage4.Controls.Add(Me.txtBunrui4)
        Me.TabPage4.Controls.Add(Me.txtBunrui3)
        Me.TabPage4.Controls.Add(Me.lblMdsiBunrui4)
        Me.TabPage4.Controls.Add(Me.txtBikou)
        Me.TabPage4.Controls.Add(Me.lblBikou)
        Me.TabPage4.Controls.Add(Me.lblCopyright)
        Me.TabPage4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(352, 292)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "試験情報"
        '
        'lblMdsiBunruiN3
        '
        Me.lblMdsiBunruiN3.AutoSize = True
        Me.lblMdsiBunruiN3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunruiN3.Location = New System.Drawing.Point(6, 124)
        Me.lblMdsiBunruiN3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunruiN3.Name = "lblMdsiBunruiN3"
        Me.lblMdsiBunruiN3.Size = New System.Drawing.Size(49, 12)
        Me.lblMdsiBunruiN3.TabIndex = 14
        Me.lblMdsiBunruiN3.Text = "新分類３"
        '
        'txtBunruiN2
        '
        Me.txtBunruiN2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunruiN2.Location = New System.Drawing.Point(56, 100)
        Me.txtBunruiN2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunruiN2.Name = "txtBunruiN2"
        Me.txtBunruiN2.ReadOnly = True
        Me.txtBunruiN2.Size = New System.Drawing.Size(116, 19)
        Me.txtBunruiN2.TabIndex = 13
        '
        'lblMdsiBunruiN2
        '
        Me.lblMdsiBunruiN2.AutoSize = True
        Me.lblMdsiBunruiN2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunruiN2.Location = New System.Drawing.Point(6, 103)
        Me.lblMdsiBunruiN2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunruiN2.Name = "lblMdsiBunruiN2"
        Me.lblMdsiBunruiN2.Size = New System.Drawing.Size(49, 12)
        Me.lblMdsiBunruiN2.TabIndex = 12
        Me.lblMdsiBunruiN2.Text = "新分類２"
        '
        'lblMdsiBunruiN5
        '
        Me.lblMdsiBunruiN5.AutoSize = True
        Me.lblMdsiBunruiN5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunruiN5.Location = New System.Drawing.Point(180, 103)
        Me.lblMdsiBunruiN5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunruiN5.Name = "lblMdsiBunruiN5"
        Me.lblMdsiBunruiN5.Size = New System.Drawing.Size(49, 12)
        Me.lblMdsiBunruiN5.TabIndex = 18
        Me.lblMdsiBunruiN5.Text = "新分類５"
        '
        'txtBunruiN1
        '
        Me.txtBunruiN1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunruiN1.Location = New System.Drawing.Point(56, 79)
        Me.txtBunruiN1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunruiN1.Name = "txtBunruiN1"
        Me.txtBunruiN1.ReadOnly = True
        Me.txtBunruiN1.Size = New System.Drawing.Size(116, 19)
        Me.txtBunruiN1.TabIndex = 11
        '
        'lblMdsiBunruiN1
        '
        Me.lblMdsiBunruiN1.AutoSize = True
        Me.lblMdsiBunruiN1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunruiN1.Location = New System.Drawing.Point(6, 82)
        Me.lblMdsiBunruiN1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunruiN1.Name = "lblMdsiBunruiN1"
        Me.lblMdsiBunruiN1.Size = New System.Drawing.Size(49, 12)
        Me.lblMdsiBunruiN1.TabIndex = 10
        Me.lblMdsiBunruiN1.Text = "新分類１"
        '
        'txtBunruiN5
        '
        Me.txtBunruiN5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunruiN5.Location = New System.Drawing.Point(230, 100)
        Me.txtBunruiN5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunruiN5.Name = "txtBunruiN5"
        Me.txtBunruiN5.ReadOnly = True
        Me.txtBunruiN5.Size = New System.Drawing.Size(116, 19)
        Me.txtBunruiN5.TabIndex = 19
        '
        'txtBunruiN4
        '
        Me.txtBunruiN4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunruiN4.Location = New System.Drawing.Point(230, 79)
        Me.txtBunruiN4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunruiN4.Name = "txtBunruiN4"
        Me.txtBunruiN4.ReadOnly = True
        Me.txtBunruiN4.Size = New System.Drawing.Size(116, 19)
        Me.txtBunruiN4.TabIndex = 17
        '
        'txtBunruiN3
        '
        Me.txtBunruiN3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunruiN3.Location = New System.Drawing.Point(56, 121)
        Me.txtBunruiN3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunruiN3.Name = "txtBunruiN3"
        Me.txtBunruiN3.ReadOnly = True
        Me.txtBunruiN3.Size = New System.Drawing.Size(116, 19)
        Me.txtBunruiN3.TabIndex = 15
        '
        'lblMdsiBunruiN4
        '
        Me.lblMdsiBunruiN4.AutoSize = True
        Me.lblMdsiBunruiN4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunruiN4.Location = New System.Drawing.Point(180, 82)
        Me.lblMdsiBunruiN4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunruiN4.Name = "lblMdsiBunruiN4"
        Me.lblMdsiBunruiN4.Size = New System.Drawing.Size(49, 12)
        Me.lblMdsiBunruiN4.TabIndex = 16
        Me.lblMdsiBunruiN4.Text = "新分類４"
        '
        'btnLockBikou
        '
        Me.btnLockBikou.BackColor = System.Drawing.Color.Transparent
        Me.btnLockBikou.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLockBikou.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLockBikou.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLockBikou.Location = New System.Drawing.Point(325, 143)
        Me.btnLockBikou.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLockBikou.Name = "btnLockBikou"
        Me.btnLockBikou.Size = New System.Drawing.Size(20, 20)
        Me.btnLockBikou.TabIndex = 21
        Me.btnLockBikou.UseVisualStyleBackColor = False
        '
        'lblMdsiBunrui3
        '
        Me.lblMdsiBunrui3.AutoSize = True
        Me.lblMdsiBunrui3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunrui3.Location = New System.Drawing.Point(6, 58)
        Me.lblMdsiBunrui3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunrui3.Name = "lblMdsiBunrui3"
        Me.lblMdsiBunrui3.Size = New System.Drawing.Size(37, 12)
        Me.lblMdsiBunrui3.TabIndex = 4
        Me.lblMdsiBunrui3.Text = "分類３"
        '
        'txtBunrui2
        '
        Me.txtBunrui2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunrui2.Location = New System.Drawing.Point(42, 34)
        Me.txtBunrui2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunrui2.Name = "txtBunrui2"
        Me.txtBunrui2.ReadOnly = True
        Me.txtBunrui2.Size = New System.Drawing.Size(130, 19)
        Me.txtBunrui2.TabIndex = 3
        '
        'lblMdsiBunrui2
        '
        Me.lblMdsiBunrui2.AutoSize = True
        Me.lblMdsiBunrui2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunrui2.Location = New System.Drawing.Point(6, 37)
        Me.lblMdsiBunrui2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunrui2.Name = "lblMdsiBunrui2"
        Me.lblMdsiBunrui2.Size = New System.Drawing.Size(37, 12)
        Me.lblMdsiBunrui2.TabIndex = 2
        Me.lblMdsiBunrui2.Text = "分類２"
        '
        'lblMdsiBunrui5
        '
        Me.lblMdsiBunrui5.AutoSize = True
        Me.lblMdsiBunrui5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunrui5.Location = New System.Drawing.Point(180, 39)
        Me.lblMdsiBunrui5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunrui5.Name = "lblMdsiBunrui5"
        Me.lblMdsiBunrui5.Size = New System.Drawing.Size(37, 12)
        Me.lblMdsiBunrui5.TabIndex = 8
        Me.lblMdsiBunrui5.Text = "分類５"
        '
        'txtBunrui1
        '
        Me.txtBunrui1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunrui1.Location = New System.Drawing.Point(42, 13)
        Me.txtBunrui1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunrui1.Name = "txtBunrui1"
        Me.txtBunrui1.ReadOnly = True
        Me.txtBunrui1.Size = New System.Drawing.Size(130, 19)
        Me.txtBunrui1.TabIndex = 1
        '
        'lblMdsiBunrui1
        '
        Me.lblMdsiBunrui1.AutoSize = True
        Me.lblMdsiBunrui1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunrui1.Location = New System.Drawing.Point(6, 16)
        Me.lblMdsiBunrui1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunrui1.Name = "lblMdsiBunrui1"
        Me.lblMdsiBunrui1.Size = New System.Drawing.Size(37, 12)
        Me.lblMdsiBunrui1.TabIndex = 0
        Me.lblMdsiBunrui1.Text = "分類１"
        '
        'txtBunrui5
        '
        Me.txtBunrui5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunrui5.Location = New System.Drawing.Point(216, 34)
        Me.txtBunrui5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunrui5.Name = "txtBunrui5"
        Me.txtBunrui5.ReadOnly = True
        Me.txtBunrui5.Size = New System.Drawing.Size(130, 19)
        Me.txtBunrui5.TabIndex = 9
        '
        'txtBunrui4
        '
        Me.txtBunrui4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunrui4.Location = New System.Drawing.Point(216, 13)
        Me.txtBunrui4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunrui4.Name = "txtBunrui4"
        Me.txtBunrui4.ReadOnly = True
        Me.txtBunrui4.Size = New System.Drawing.Size(130, 19)
        Me.txtBunrui4.TabIndex = 7
        '
        'txtBunrui3
        '
        Me.txtBunrui3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBunrui3.Location = New System.Drawing.Point(42, 55)
        Me.txtBunrui3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBunrui3.Name = "txtBunrui3"
        Me.txtBunrui3.ReadOnly = True
        Me.txtBunrui3.Size = New System.Drawing.Size(130, 19)
        Me.txtBunrui3.TabIndex = 5
        '
        'lblMdsiBunrui4
        '
        Me.lblMdsiBunrui4.AutoSize = True
        Me.lblMdsiBunrui4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMdsiBunrui4.Location = New System.Drawing.Point(180, 16)
        Me.lblMdsiBunrui4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMdsiBunrui4.Name = "lblMdsiBunrui4"
        Me.lblMdsiBunrui4.Size = New System.Drawing.Size(37, 12)
        Me.lblMdsiBunrui4.TabIndex = 6
        Me.lblMdsiBunrui4.Text = "分類４"
        '
        'txtBikou
        '
        Me.txtBikou.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBikou.BackColor = System.Drawing.Color.White
        Me.txtBikou.Location = New System.Drawing.Point(8, 163)
        Me.txtBikou.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBikou.MaxLength = 5000
        Me.txtBikou.Multiline = True
        Me.txtBikou.Name = "txtBikou"
        Me.txtBikou.ReadOnly = True
        Me.txtBikou.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBikou.Size = New System.Drawing.Size(337, 94)
        Me.txtBikou.TabIndex = 22
        '
        'lblBikou
        '
        Me.lblBikou.AutoSize = True
        Me.lblBikou.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblBikou.Location = New System.Drawing.Point(6, 147)
        Me.lblBikou.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBikou.Name = "lblBikou"
        Me.lblBikou.Size = New System.Drawing.Size(29, 12)
        Me.lblBikou.TabIndex = 20
        Me.lblBikou.Text = "備考"
        '
        'lblCopyright
        '
        Me.lblCopyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblCopyright.Location = New System.Drawing.Point(63, 274)
        Me.lblCopyright.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(275, 12)
        Me.lblCopyright.TabIndex = 23
        Me.lblCopyright.Text = "Copyright(C)1995-20xx Northwind Learning Co."
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Silver
        Me.TabPage5.Controls.Add(Me.btnLockMemo)
        Me.TabPage5.Controls.Add(Me.lblCopyright2)
        Me.TabPage5.Controls.Add(Me.txtMemo)
        Me.TabPage5.Controls.Add(Me.lblMemo)
        Me.TabPage5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(352, 292)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "メモ"
        '
        'btnLockMemo
        '
        Me.btnLockMemo.BackColor = System.Drawing.Color.Transparent
        Me.btnLockMemo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLockMemo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLockMemo.Location = New System.Drawing.Point(325, 12)
        Me.btnLockMemo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLockMemo.Name = "btnLockMemo"
        Me.btnLockMemo.Size = New System.Drawing.Size(20, 20)
        Me.btnLockMemo.TabIndex = 59
        Me.btnLockMemo.UseVisualStyleBackColor = False
        '
        'lblCopyright2
        '
        Me.lblCopyright2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright2.AutoSize = True
        Me.lblCopyright2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblCopyright2.Location = New System.Drawing.Point(63, 274)
        Me.lblCopyright2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCopyright2.Name = "lblCopyright2"
        Me.lblCopyright2.Size = New System.Drawing.Size(275, 12)
        Me.lblCopyright2.TabIndex = 58
        Me.lblCopyright2.Text = "Copyright(C)1995-20xx Northwind Learning Co."
        '
        'txtMemo
        '
        Me.txtMemo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMemo.BackColor = System.Drawing.Color.White
        Me.txtMemo.Location = New System.Drawing.Point(8, 32)
        Me.txtMemo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMemo.MaxLength = 5000
        Me.txtMemo.Multiline = True
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.ReadOnly = True
        Me.txtMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemo.Size = New System.Drawing.Size(337, 233)
        Me.txtMemo.TabIndex = 57
        Me.txtMemo.Text = "TextBox1"
        '
        'lblMemo
        '
        Me.lblMemo.AutoSize = True
        Me.lblMemo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblMemo.Location = New System.Drawing.Point(6, 16)
        Me.lblMemo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(22, 12)
        Me.lblMemo.TabIndex = 44
        Me.lblMemo.Text = "メモ"
        '
        'lblTitleSetsumon
        '
        Me.lblTitleSetsumon.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblTitleSetsumon.Location = New System.Drawing.Point(126, 32)
        Me.lblTitleSetsumon.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitleSetsumon.Name = "lblTitleSetsumon"
    End Sub

End Class
