Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))

        '
        'chkJKNendo2012
        '
        Me.chkJKNendo2012.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2012.Location = New System.Drawing.Point(10, 33)
        Me.chkJKNendo2012.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2012.Name = "chkJKNendo2012"
        Me.chkJKNendo2012.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2012.TabIndex = 28
        Me.chkJKNendo2012.Text = "2012年（H24）"
        '
        'chkJKNendo2011
        '
        Me.chkJKNendo2011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2011.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2011.Location = New System.Drawing.Point(10, 52)
        Me.chkJKNendo2011.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2011.Name = "chkJKNendo2011"
        Me.chkJKNendo2011.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2011.TabIndex = 0
        Me.chkJKNendo2011.Text = "2011年（H23）"
        '
        'chkJKNendo2010
        '
        Me.chkJKNendo2010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2010.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2010.Location = New System.Drawing.Point(10, 71)
        Me.chkJKNendo2010.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2010.Name = "chkJKNendo2010"
        Me.chkJKNendo2010.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2010.TabIndex = 1
        Me.chkJKNendo2010.Text = "2010年（H22）"
        '
        'chkJKNendo2009
        '
        Me.chkJKNendo2009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2009.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2009.Location = New System.Drawing.Point(10, 90)
        Me.chkJKNendo2009.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2009.Name = "chkJKNendo2009"
        Me.chkJKNendo2009.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2009.TabIndex = 2
        Me.chkJKNendo2009.Text = "2009年（H21）"
        '
        'chkJKNendo2008
        '
        Me.chkJKNendo2008.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2008.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2008.Location = New System.Drawing.Point(10, 109)
        Me.chkJKNendo2008.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2008.Name = "chkJKNendo2008"
        Me.chkJKNendo2008.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2008.TabIndex = 3
        Me.chkJKNendo2008.Text = "2008年（H20）"
        '
        'chkJKNendo2007
        '
        Me.chkJKNendo2007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2007.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2007.Location = New System.Drawing.Point(10, 128)
        Me.chkJKNendo2007.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2007.Name = "chkJKNendo2007"
        Me.chkJKNendo2007.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2007.TabIndex = 4
        Me.chkJKNendo2007.Text = "2007年（H19）"
        '
        'chkJKNendo2006
        '
        Me.chkJKNendo2006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2006.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2006.Location = New System.Drawing.Point(10, 147)
        Me.chkJKNendo2006.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2006.Name = "chkJKNendo2006"
        Me.chkJKNendo2006.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2006.TabIndex = 5
        Me.chkJKNendo2006.Text = "2006年（H18）"
        '
        'chkJKNendo1987
        '
        Me.chkJKNendo1987.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1987.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1987.Location = New System.Drawing.Point(121, 242)
        Me.chkJKNendo1987.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1987.Name = "chkJKNendo1987"
        Me.chkJKNendo1987.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1987.TabIndex = 24
        Me.chkJKNendo1987.Text = "1987年（S62）"
        '
        'chkJKNendo1988
        '
        Me.chkJKNendo1988.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1988.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1988.Location = New System.Drawing.Point(121, 223)
        Me.chkJKNendo1988.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1988.Name = "chkJKNendo1988"
        Me.chkJKNendo1988.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1988.TabIndex = 23
        Me.chkJKNendo1988.Text = "1988年（S63）"
        '
        'chkJKNendo1989
        '
        Me.chkJKNendo1989.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1989.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1989.Location = New System.Drawing.Point(121, 204)
        Me.chkJKNendo1989.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1989.Name = "chkJKNendo1989"
        Me.chkJKNendo1989.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1989.TabIndex = 22
        Me.chkJKNendo1989.Text = "1989年（H元）"
        '
        'chkJKNendo1990
        '
        Me.chkJKNendo1990.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1990.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1990.Location = New System.Drawing.Point(121, 185)
        Me.chkJKNendo1990.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1990.Name = "chkJKNendo1990"
        Me.chkJKNendo1990.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1990.TabIndex = 21
        Me.chkJKNendo1990.Text = "1990年（H2）"
        '
        'chkJKNendo1991
        '
        Me.chkJKNendo1991.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1991.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1991.Location = New System.Drawing.Point(121, 166)
        Me.chkJKNendo1991.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1991.Name = "chkJKNendo1991"
        Me.chkJKNendo1991.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1991.TabIndex = 20
        Me.chkJKNendo1991.Text = "1991年（H3）"
        '
        'chkJKNendo1992
        '
        Me.chkJKNendo1992.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1992.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1992.Location = New System.Drawing.Point(121, 147)
        Me.chkJKNendo1992.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1992.Name = "chkJKNendo1992"
        Me.chkJKNendo1992.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1992.TabIndex = 19
        Me.chkJKNendo1992.Text = "1992年（H4）"
        '
        'chkJKNendo1993
        '
        Me.chkJKNendo1993.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1993.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1993.Location = New System.Drawing.Point(121, 128)
        Me.chkJKNendo1993.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1993.Name = "chkJKNendo1993"
        Me.chkJKNendo1993.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1993.TabIndex = 18
        Me.chkJKNendo1993.Text = "1993年（H5）"
        '
        'chkJKNendo1994
        '
        Me.chkJKNendo1994.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1994.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1994.Location = New System.Drawing.Point(121, 109)
        Me.chkJKNendo1994.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1994.Name = "chkJKNendo1994"
        Me.chkJKNendo1994.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1994.TabIndex = 17
        Me.chkJKNendo1994.Text = "1994年（H6）"
        '
        'chkJKNendo1995
        '
        Me.chkJKNendo1995.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1995.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1995.Location = New System.Drawing.Point(121, 90)
        Me.chkJKNendo1995.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1995.Name = "chkJKNendo1995"
        Me.chkJKNendo1995.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1995.TabIndex = 16
        Me.chkJKNendo1995.Text = "1995年（H7）"
        '
        'chkJKNendo1996
        '
        Me.chkJKNendo1996.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1996.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1996.Location = New System.Drawing.Point(121, 71)
        Me.chkJKNendo1996.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1996.Name = "chkJKNendo1996"
        Me.chkJKNendo1996.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1996.TabIndex = 15
        Me.chkJKNendo1996.Text = "1996年（H8）"
        '
        'chkJKNendo1997
        '
        Me.chkJKNendo1997.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1997.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1997.Location = New System.Drawing.Point(121, 52)
        Me.chkJKNendo1997.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1997.Name = "chkJKNendo1997"
        Me.chkJKNendo1997.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1997.TabIndex = 14
        Me.chkJKNendo1997.Text = "1997年（H9）"
        '
        'chkJKNendo1998
        '
        Me.chkJKNendo1998.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1998.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1998.Location = New System.Drawing.Point(121, 33)
        Me.chkJKNendo1998.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1998.Name = "chkJKNendo1998"
        Me.chkJKNendo1998.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1998.TabIndex = 13
        Me.chkJKNendo1998.Text = "1998年（H10）"
        '
        'chkJKNendo1999
        '
        Me.chkJKNendo1999.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo1999.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo1999.Location = New System.Drawing.Point(121, 14)
        Me.chkJKNendo1999.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo1999.Name = "chkJKNendo1999"
        Me.chkJKNendo1999.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo1999.TabIndex = 12
        Me.chkJKNendo1999.Text = "1999年（H11）"
        '
        'chkJKNendo2000
        '
        Me.chkJKNendo2000.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2000.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2000.Location = New System.Drawing.Point(10, 261)
        Me.chkJKNendo2000.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2000.Name = "chkJKNendo2000"
        Me.chkJKNendo2000.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2000.TabIndex = 11
        Me.chkJKNendo2000.Text = "2000年（H12）"
        '
        'chkJKNendo2001
        '
        Me.chkJKNendo2001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2001.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2001.Location = New System.Drawing.Point(10, 242)
        Me.chkJKNendo2001.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2001.Name = "chkJKNendo2001"
        Me.chkJKNendo2001.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2001.TabIndex = 10
        Me.chkJKNendo2001.Text = "2001年（H13）"
        '
        'chkJKNendo2002
        '
        Me.chkJKNendo2002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2002.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2002.Location = New System.Drawing.Point(10, 223)
        Me.chkJKNendo2002.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2002.Name = "chkJKNendo2002"
        Me.chkJKNendo2002.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2002.TabIndex = 9
        Me.chkJKNendo2002.Text = "2002年（H14）"
        '
        'chkJKNendo2003
        '
        Me.chkJKNendo2003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2003.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2003.Location = New System.Drawing.Point(10, 204)
        Me.chkJKNendo2003.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2003.Name = "chkJKNendo2003"
        Me.chkJKNendo2003.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2003.TabIndex = 8
        Me.chkJKNendo2003.Text = "2003年（H15）"
        '
        'chkJKNendo2004
        '
        Me.chkJKNendo2004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2004.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2004.Location = New System.Drawing.Point(10, 185)
        Me.chkJKNendo2004.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2004.Name = "chkJKNendo2004"
        Me.chkJKNendo2004.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2004.TabIndex = 7
        Me.chkJKNendo2004.Text = "2004年（H16）"
        '
        'chkJKNendo2005
        '
        Me.chkJKNendo2005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNendo2005.ForeColor = System.Drawing.Color.White
        Me.chkJKNendo2005.Location = New System.Drawing.Point(10, 166)
        Me.chkJKNendo2005.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNendo2005.Name = "chkJKNendo2005"
        Me.chkJKNendo2005.Size = New System.Drawing.Size(99, 16)
        Me.chkJKNendo2005.TabIndex = 6
        Me.chkJKNendo2005.Text = "2005年（H17）"
        '
        'btnJKNendoExec
        '
        Me.btnJKNendoExec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKNendoExec.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKNendoExec.Location = New System.Drawing.Point(142, 295)
        Me.btnJKNendoExec.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKNendoExec.Name = "btnJKNendoExec"
        Me.btnJKNendoExec.Size = New System.Drawing.Size(68, 24)
        Me.btnJKNendoExec.TabIndex = 27
        Me.btnJKNendoExec.Text = "実行"
        '
        'btnJKNendoAllOff
        '
        Me.btnJKNendoAllOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKNendoAllOff.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKNendoAllOff.Location = New System.Drawing.Point(76, 295)
        Me.btnJKNendoAllOff.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKNendoAllOff.Name = "btnJKNendoAllOff"
        Me.btnJKNendoAllOff.Size = New System.Drawing.Size(58, 24)
        Me.btnJKNendoAllOff.TabIndex = 26
        Me.btnJKNendoAllOff.Text = "すべてｵﾌ"
        '
        'btnJKNendoAllOn
        '
        Me.btnJKNendoAllOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKNendoAllOn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKNendoAllOn.Location = New System.Drawing.Point(8, 295)
        Me.btnJKNendoAllOn.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKNendoAllOn.Name = "btnJKNendoAllOn"
        Me.btnJKNendoAllOn.Size = New System.Drawing.Size(59, 24)
        Me.btnJKNendoAllOn.TabIndex = 25
        Me.btnJKNendoAllOn.Text = "すべてｵﾝ"
        '
        'modeFreeWord
        '
        Me.modeFreeWord.BackColor = System.Drawing.Color.Gray
        Me.modeFreeWord.Controls.Add(Me.lblFreeWord)
        Me.modeFreeWord.Controls.Add(Me.btnGoHelp)
        Me.modeFreeWord.Controls.Add(Me.cboFreeWord)
        Me.modeFreeWord.Controls.Add(Me.btnGo)
        Me.modeFreeWord.Controls.Add(Me.gboxListJunjo)
        Me.modeFreeWord.Controls.Add(Me.gboxKensakuTaisyou)
        Me.modeFreeWord.Cursor = System.Windows.Forms.Cursors.Default
        Me.modeFreeWord.Location = New System.Drawing.Point(4, 48)
        Me.modeFreeWord.Margin = New System.Windows.Forms.Padding(2)
        Me.modeFreeWord.Name = "modeFreeWord"
        Me.modeFreeWord.Size = New System.Drawing.Size(218, 330)
        Me.modeFreeWord.TabIndex = 4
        Me.modeFreeWord.Text = "フリーワード検索"
        '
        'lblFreeWord
        '
        Me.lblFreeWord.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreeWord.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblFreeWord.ForeColor = System.Drawing.Color.White
        Me.lblFreeWord.Location = New System.Drawing.Point(10, 12)
        Me.lblFreeWord.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFreeWord.Name = "lblFreeWord"
        Me.lblFreeWord.Size = New System.Drawing.Size(174, 16)
        Me.lblFreeWord.TabIndex = 34
        Me.lblFreeWord.Text = "キーワードを入力してください"
        Me.lblFreeWord.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnGoHelp
        '
        Me.btnGoHelp.BackColor = System.Drawing.Color.Transparent
        Me.btnGoHelp.BackgroundImage = CType(resources.GetObject("btnGoHelp.BackgroundImage"), System.Drawing.Image)
        Me.btnGoHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGoHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGoHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGoHelp.Location = New System.Drawing.Point(194, 32)
        Me.btnGoHelp.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGoHelp.Name = "btnGoHelp"
        Me.btnGoHelp.Size = New System.Drawing.Size(20, 20)
        Me.btnGoHelp.TabIndex = 16
        Me.btnGoHelp.UseVisualStyleBackColor = False
        '
        'cboFreeWord
        '
        Me.cboFreeWord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboFreeWord.Location = New System.Drawing.Point(6, 31)
        Me.cboFreeWord.Margin = New System.Windows.Forms.Padding(2)
        Me.cboFreeWord.Name = "cboFreeWord"
        Me.cboFreeWord.Size = New System.Drawing.Size(164, 20)
        Me.cboFreeWord.TabIndex = 15
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Transparent
        Me.btnGo.BackgroundImage = CType(resources.GetObject("btnGo.BackgroundImage"), System.Drawing.Image)
        Me.btnGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGo.Location = New System.Drawing.Point(174, 32)
        Me.btnGo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(20, 20)
        Me.btnGo.TabIndex = 14
        Me.btnGo.UseVisualStyleBackColor = False
        '
        'gboxListJunjo
        '
        Me.gboxListJunjo.BackColor = System.Drawing.Color.Transparent
        Me.gboxListJunjo.Controls.Add(Me.rdo50OnJun)
        Me.gboxListJunjo.Controls.Add(Me.rdoHidukeJun)
        Me.gboxListJunjo.ForeColor = System.Drawing.Color.White
        Me.gboxListJunjo.Location = New System.Drawing.Point(19, 184)
        Me.gboxListJunjo.Margin = New System.Windows.Forms.Padding(2)
        Me.gboxListJunjo.Name = "gboxListJunjo"
        Me.gboxListJunjo.Padding = New System.Windows.Forms.Padding(2)
        Me.gboxListJunjo.Size = New System.Drawing.Size(139, 77)
        Me.gboxListJunjo.TabIndex = 13
        Me.gboxListJunjo.TabStop = False
        Me.gboxListJunjo.Text = "リストの順序"
        '
        'rdo50OnJun
        '
        Me.rdo50OnJun.BackColor = System.Drawing.Color.Transparent
        Me.rdo50OnJun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdo50OnJun.Location = New System.Drawing.Point(14, 49)
        Me.rdo50OnJun.Margin = New System.Windows.Forms.Padding(2)
        Me.rdo50OnJun.Name = "rdo50OnJun"
        Me.rdo50OnJun.Size = New System.Drawing.Size(92, 16)
        Me.rdo50OnJun.TabIndex = 9
        Me.rdo50OnJun.Text = "五十音順"
        Me.rdo50OnJun.UseVisualStyleBackColor = False
        '
        'rdoHidukeJun
        '
        Me.rdoHidukeJun.BackColor = System.Drawing.Color.Transparent
        Me.rdoHidukeJun.Checked = True
        Me.rdoHidukeJun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoHidukeJun.Location = New System.Drawing.Point(14, 23)
        Me.rdoHidukeJun.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoHidukeJun.Name = "rdoHidukeJun"
        Me.rdoHidukeJun.Size = New System.Drawing.Size(92, 16)
        Me.rdoHidukeJun.TabIndex = 8
        Me.rdoHidukeJun.TabStop = True
        Me.rdoHidukeJun.Text = "使用日時順"
        Me.rdoHidukeJun.UseVisualStyleBackColor = False
        '
        'gboxKensakuTaisyou
        '
        Me.gboxKensakuTaisyou.BackColor = System.Drawing.Color.Transparent
        Me.gboxKensakuTaisyou.Controls.Add(Me.rdoBunrui)
        Me.gboxKensakuTaisyou.Controls.Add(Me.rdoMondai)
        Me.gboxKensakuTaisyou.Controls.Add(Me.rdoMemo)
        Me.gboxKensakuTaisyou.ForeColor = System.Drawing.Color.White
        Me.gboxKensakuTaisyou.Location = New System.Drawing.Point(19, 70)
        Me.gboxKensakuTaisyou.Margin = New System.Windows.Forms.Padding(2)
        Me.gboxKensakuTaisyou.Name = "gboxKensakuTaisyou"
        Me.gboxKensakuTaisyou.Padding = New System.Windows.Forms.Padding(2)
        Me.gboxKensakuTaisyou.Size = New System.Drawing.Size(139, 97)
        Me.gboxKensakuTaisyou.TabIndex = 12
        Me.gboxKensakuTaisyou.TabStop = False
        Me.gboxKensakuTaisyou.Text = "検索対象"
        '
        'rdoBunrui
        '
        Me.rdoBunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoBunrui.Location = New System.Drawing.Point(14, 68)
        Me.rdoBunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoBunrui.Name = "rdoBunrui"
        Me.rdoBunrui.Size = New System.Drawing.Size(92, 16)
        Me.rdoBunrui.TabIndex = 2
        Me.rdoBunrui.Text = "検索分類名"
        '
        'rdoMondai
        '
        Me.rdoMondai.BackColor = System.Drawing.Color.Transparent
        Me.rdoMondai.Checked = True
        Me.rdoMondai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoMondai.Location = New System.Drawing.Point(14, 20)
        Me.rdoMondai.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoMondai.Name = "rdoMondai"
        Me.rdoMondai.Size = New System.Drawing.Size(92, 16)
        Me.rdoMondai.TabIndex = 0
        Me.rdoMondai.TabStop = True
        Me.rdoMondai.Text = "問題文"
        Me.rdoMondai.UseVisualStyleBackColor = False
        '
        'rdoMemo
        '
        Me.rdoMemo.BackColor = System.Drawing.Color.Transparent
        Me.rdoMemo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoMemo.Location = New System.Drawing.Point(14, 44)
        Me.rdoMemo.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoMemo.Name = "rdoMemo"
        Me.rdoMemo.Size = New System.Drawing.Size(92, 16)
        Me.rdoMemo.TabIndex = 1
        Me.rdoMemo.Text = "メモ・備考"
        Me.rdoMemo.UseVisualStyleBackColor = False
        '
        'modeOldKatei
        '
        Me.modeOldKatei.BackColor = System.Drawing.Color.Gray
        Me.modeOldKatei.Controls.Add(Me.lblMondaiNaiyouTips)
        Me.modeOldKatei.Controls.Add(Me.lboxJKDaibunrui)
        Me.modeOldKatei.Controls.Add(Me.lboxJKCyubunrui)
        Me.modeOldKatei.Controls.Add(Me.lboxJKSyoubunrui)
        Me.modeOldKatei.Controls.Add(Me.lblJKMondaiNaiyouNot)
        Me.modeOldKatei.Controls.Add(Me.chkJKMondaiNaiyouNot)
        Me.modeOldKatei.Controls.Add(Me.btnJKMondaiNaiyoExec)
        Me.modeOldKatei.Controls.Add(Me.cmbJKShobunrui)
        Me.modeOldKatei.Controls.Add(Me.lblJKShobunrui)
        Me.modeOldKatei.Controls.Add(Me.cmbJKChubunrui)
        Me.modeOldKatei.Controls.Add(Me.lblJKChubunrui)
        Me.modeOldKatei.Controls.Add(Me.cmbJKDaibunrui)
        Me.modeOldKatei.Controls.Add(Me.lblJKDaibunrui)
        Me.modeOldKatei.Cursor = System.Windows.Forms.Cursors.Default
        Me.modeOldKatei.Location = New System.Drawing.Point(4, 48)
        Me.modeOldKatei.Margin = New System.Windows.Forms.Padding(2)
        Me.modeOldKatei.Name = "modeOldKatei"
        Me.modeOldKatei.Size = New System.Drawing.Size(218, 330)
        Me.modeOldKatei.TabIndex = 1
        Me.modeOldKatei.Text = "旧課程分類"
        Me.modeOldKatei.Visible = False
        '
        'lblMondaiNaiyouTips
        '
        Me.lblMondaiNaiyouTips.ForeColor = System.Drawing.Color.White
        Me.lblMondaiNaiyouTips.Location = New System.Drawing.Point(8, 10)
        Me.lblMondaiNaiyouTips.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMondaiNaiyouTips.Name = "lblMondaiNaiyouTips"
        Me.lblMondaiNaiyouTips.Size = New System.Drawing.Size(202, 16)
        Me.lblMondaiNaiyouTips.TabIndex = 13
        Me.lblMondaiNaiyouTips.Text = "複数選択：[CTRL]を押しながらクリック"
        '
        'lboxJKDaibunrui
        '
        Me.lboxJKDaibunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lboxJKDaibunrui.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lboxJKDaibunrui.ItemHeight = 12
        Me.lboxJKDaibunrui.Location = New System.Drawing.Point(8, 45)
        Me.lboxJKDaibunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.lboxJKDaibunrui.Name = "lboxJKDaibunrui"
        Me.lboxJKDaibunrui.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lboxJKDaibunrui.Size = New System.Drawing.Size(203, 64)
        Me.lboxJKDaibunrui.TabIndex = 2
        '
        'lboxJKCyubunrui
        '
        Me.lboxJKCyubunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lboxJKCyubunrui.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lboxJKCyubunrui.ItemHeight = 12
        Me.lboxJKCyubunrui.Location = New System.Drawing.Point(8, 130)
        Me.lboxJKCyubunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.lboxJKCyubunrui.Name = "lboxJKCyubunrui"
        Me.lboxJKCyubunrui.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lboxJKCyubunrui.Size = New System.Drawing.Size(203, 64)
        Me.lboxJKCyubunrui.TabIndex = 5
        '
        'lboxJKSyoubunrui
        '
        Me.lboxJKSyoubunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lboxJKSyoubunrui.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lboxJKSyoubunrui.ItemHeight = 12
        Me.lboxJKSyoubunrui.Location = New System.Drawing.Point(8, 216)
        Me.lboxJKSyoubunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.lboxJKSyoubunrui.Name = "lboxJKSyoubunrui"
        Me.lboxJKSyoubunrui.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lboxJKSyoubunrui.Size = New System.Drawing.Size(203, 64)
        Me.lboxJKSyoubunrui.TabIndex = 8
        '
        'lblJKMondaiNaiyouNot
        '
        Me.lblJKMondaiNaiyouNot.BackColor = System.Drawing.Color.Gray
        Me.lblJKMondaiNaiyouNot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblJKMondaiNaiyouNot.ForeColor = System.Drawing.Color.White
        Me.lblJKMondaiNaiyouNot.Location = New System.Drawing.Point(42, 299)
        Me.lblJKMondaiNaiyouNot.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKMondaiNaiyouNot.Name = "lblJKMondaiNaiyouNot"
        Me.lblJKMondaiNaiyouNot.Size = New System.Drawing.Size(58, 16)
        Me.lblJKMondaiNaiyouNot.TabIndex = 10
        Me.lblJKMondaiNaiyouNot.Text = "NOT検索"
        Me.lblJKMondaiNaiyouNot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkJKMondaiNaiyouNot
        '
        Me.chkJKMondaiNaiyouNot.BackColor = System.Drawing.Color.Gray
        Me.chkJKMondaiNaiyouNot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKMondaiNaiyouNot.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkJKMondaiNaiyouNot.ForeColor = System.Drawing.Color.White
        Me.chkJKMondaiNaiyouNot.Location = New System.Drawing.Point(26, 299)
        Me.chkJKMondaiNaiyouNot.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKMondaiNaiyouNot.Name = "chkJKMondaiNaiyouNot"
        Me.chkJKMondaiNaiyouNot.Size = New System.Drawing.Size(75, 16)
        Me.chkJKMondaiNaiyouNot.TabIndex = 9
        Me.chkJKMondaiNaiyouNot.UseVisualStyleBackColor = False
        '
        'btnJKMondaiNaiyoExec
        '
        Me.btnJKMondaiNaiyoExec.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKMondaiNaiyoExec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKMondaiNaiyoExec.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKMondaiNaiyoExec.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKMondaiNaiyoExec.Location = New System.Drawing.Point(126, 295)
        Me.btnJKMondaiNaiyoExec.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKMondaiNaiyoExec.Name = "btnJKMondaiNaiyoExec"
        Me.btnJKMondaiNaiyoExec.Size = New System.Drawing.Size(76, 24)
        Me.btnJKMondaiNaiyoExec.TabIndex = 11
        Me.btnJKMondaiNaiyoExec.Text = "実行"
        Me.btnJKMondaiNaiyoExec.UseVisualStyleBackColor = False
        '
        'cmbJKShobunrui
        '
        Me.cmbJKShobunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbJKShobunrui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJKShobunrui.Location = New System.Drawing.Point(58, 200)
        Me.cmbJKShobunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbJKShobunrui.Name = "cmbJKShobunrui"
        Me.cmbJKShobunrui.Size = New System.Drawing.Size(152, 20)
        Me.cmbJKShobunrui.TabIndex = 7
        Me.cmbJKShobunrui.Visible = False
        '
        'lblJKShobunrui
        '
        Me.lblJKShobunrui.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKShobunrui.ForeColor = System.Drawing.Color.White
        Me.lblJKShobunrui.Location = New System.Drawing.Point(8, 203)
        Me.lblJKShobunrui.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKShobunrui.Name = "lblJKShobunrui"
        Me.lblJKShobunrui.Size = New System.Drawing.Size(50, 16)
        Me.lblJKShobunrui.TabIndex = 6
        Me.lblJKShobunrui.Text = "小分類"
        '
        'cmbJKChubunrui
        '
        Me.cmbJKChubunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbJKChubunrui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJKChubunrui.Location = New System.Drawing.Point(58, 114)
        Me.cmbJKChubunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbJKChubunrui.Name = "cmbJKChubunrui"
        Me.cmbJKChubunrui.Size = New System.Drawing.Size(152, 20)
        Me.cmbJKChubunrui.TabIndex = 4
        Me.cmbJKChubunrui.Visible = False
        '
        'lblJKChubunrui
        '
        Me.lblJKChubunrui.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKChubunrui.ForeColor = System.Drawing.Color.White
        Me.lblJKChubunrui.Location = New System.Drawing.Point(8, 117)
        Me.lblJKChubunrui.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKChubunrui.Name = "lblJKChubunrui"
        Me.lblJKChubunrui.Size = New System.Drawing.Size(50, 16)
        Me.lblJKChubunrui.TabIndex = 3
        Me.lblJKChubunrui.Text = "中分類"
        '
        'cmbJKDaibunrui
        '
        Me.cmbJKDaibunrui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbJKDaibunrui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJKDaibunrui.Location = New System.Drawing.Point(58, 29)
        Me.cmbJKDaibunrui.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbJKDaibunrui.Name = "cmbJKDaibunrui"
        Me.cmbJKDaibunrui.Size = New System.Drawing.Size(152, 20)
        Me.cmbJKDaibunrui.TabIndex = 1
        Me.cmbJKDaibunrui.Visible = False
        '
        'lblJKDaibunrui
        '
        Me.lblJKDaibunrui.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblJKDaibunrui.ForeColor = System.Drawing.Color.White
        Me.lblJKDaibunrui.Location = New System.Drawing.Point(8, 32)
        Me.lblJKDaibunrui.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKDaibunrui.Name = "lblJKDaibunrui"
        Me.lblJKDaibunrui.Size = New System.Drawing.Size(50, 16)
        Me.lblJKDaibunrui.TabIndex = 0
        Me.lblJKDaibunrui.Text = "大分類"
        '
        'modeNewKatei
        '
        Me.modeNewKatei.BackColor = System.Drawing.Color.Gray
        Me.modeNewKatei.Controls.Add(Me.lboxJKNewMondai)
        Me.modeNewKatei.Controls.Add(Me.lblNewMondaiNaiyouTips)
        Me.modeNewKatei.Controls.Add(Me.lblJKNewMondaiNaiyouNot)
        Me.modeNewKatei.Controls.Add(Me.chkJKNewMondaiNaiyouNot)
        Me.modeNewKatei.Controls.Add(Me.btnJKNewMondaiNaiyoExec)
        Me.modeNewKatei.Controls.Add(Me.gboxKamoku)
        Me.modeNewKatei.Cursor = System.Windows.Forms.Cursors.Default
        Me.modeNewKatei.Location = New System.Drawing.Point(4, 48)
        Me.modeNewKatei.Margin = New System.Windows.Forms.Padding(2)
        Me.modeNewKatei.Name = "modeNewKatei"
        Me.modeNewKatei.Size = New System.Drawing.Size(218, 330)
        Me.modeNewKatei.TabIndex = 3
        Me.modeNewKatei.Text = "新課程分類"
        '
        'lboxJKNewMondai
        '
        Me.lboxJKNewMondai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lboxJKNewMondai.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lboxJKNewMondai.ItemHeight = 12
        Me.lboxJKNewMondai.Location = New System.Drawing.Point(3, 99)
        Me.lboxJKNewMondai.Margin = New System.Windows.Forms.Padding(2)
        Me.lboxJKNewMondai.Name = "lboxJKNewMondai"
        Me.lboxJKNewMondai.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lboxJKNewMondai.Size = New System.Drawing.Size(212, 196)
        Me.lboxJKNewMondai.TabIndex = 19
        '
        'lblNewMondaiNaiyouTips
        '
        Me.lblNewMondaiNaiyouTips.ForeColor = System.Drawing.Color.White
        Me.lblNewMondaiNaiyouTips.Location = New System.Drawing.Point(8, 85)
        Me.lblNewMondaiNaiyouTips.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNewMondaiNaiyouTips.Name = "lblNewMondaiNaiyouTips"
        Me.lblNewMondaiNaiyouTips.Size = New System.Drawing.Size(202, 16)
        Me.lblNewMondaiNaiyouTips.TabIndex = 18
        Me.lblNewMondaiNaiyouTips.Text = "複数選択：[CTRL]を押しながらクリック"
        '
        'lblJKNewMondaiNaiyouNot
        '
        Me.lblJKNewMondaiNaiyouNot.BackColor = System.Drawing.Color.Gray
        Me.lblJKNewMondaiNaiyouNot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblJKNewMondaiNaiyouNot.ForeColor = System.Drawing.Color.White
        Me.lblJKNewMondaiNaiyouNot.Location = New System.Drawing.Point(42, 305)
        Me.lblJKNewMondaiNaiyouNot.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblJKNewMondaiNaiyouNot.Name = "lblJKNewMondaiNaiyouNot"
        Me.lblJKNewMondaiNaiyouNot.Size = New System.Drawing.Size(58, 16)
        Me.lblJKNewMondaiNaiyouNot.TabIndex = 16
        Me.lblJKNewMondaiNaiyouNot.Text = "NOT検索"
        Me.lblJKNewMondaiNaiyouNot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkJKNewMondaiNaiyouNot
        '
        Me.chkJKNewMondaiNaiyouNot.BackColor = System.Drawing.Color.Gray
        Me.chkJKNewMondaiNaiyouNot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkJKNewMondaiNaiyouNot.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkJKNewMondaiNaiyouNot.ForeColor = System.Drawing.Color.White
        Me.chkJKNewMondaiNaiyouNot.Location = New System.Drawing.Point(26, 305)
        Me.chkJKNewMondaiNaiyouNot.Margin = New System.Windows.Forms.Padding(2)
        Me.chkJKNewMondaiNaiyouNot.Name = "chkJKNewMondaiNaiyouNot"
        Me.chkJKNewMondaiNaiyouNot.Size = New System.Drawing.Size(75, 16)
        Me.chkJKNewMondaiNaiyouNot.TabIndex = 15
        Me.chkJKNewMondaiNaiyouNot.UseVisualStyleBackColor = False
        '
        'btnJKNewMondaiNaiyoExec
        '
        Me.btnJKNewMondaiNaiyoExec.BackColor = System.Drawing.SystemColors.Control
        Me.btnJKNewMondaiNaiyoExec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKNewMondaiNaiyoExec.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKNewMondaiNaiyoExec.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJKNewMondaiNaiyoExec.Location = New System.Drawing.Point(126, 301)
        Me.btnJKNewMondaiNaiyoExec.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKNewMondaiNaiyoExec.Name = "btnJKNewMondaiNaiyoExec"
        Me.btnJKNewMondaiNaiyoExec.Size = New System.Drawing.Size(76, 24)
        Me.btnJKNewMondaiNaiyoExec.TabIndex = 17
        Me.btnJKNewMondaiNaiyoExec.Text = "実行"
        Me.btnJKNewMondaiNaiyoExec.UseVisualStyleBackColor = False
        '
        'gboxKamoku
        '
        Me.gboxKamoku.BackColor = System.Drawing.Color.Transparent
        Me.gboxKamoku.Controls.Add(Me.rdoJKKamoku5)
        Me.gboxKamoku.Controls.Add(Me.rdoJKKamoku4)
        Me.gboxKamoku.Controls.Add(Me.rdoJKKamoku3)
        Me.gboxKamoku.Controls.Add(Me.rdoJKKamoku2)
        Me.gboxKamoku.Controls.Add(Me.rdoJKKamoku1)
        Me.gboxKamoku.ForeColor = System.Drawing.Color.White
        Me.gboxKamoku.Location = New System.Drawing.Point(7, 10)
        Me.gboxKamoku.Margin = New System.Windows.Forms.Padding(2)
        Me.gboxKamoku.Name = "gboxKamoku"
        Me.gboxKamoku.Padding = New System.Windows.Forms.Padding(2)
        Me.gboxKamoku.Size = New System.Drawing.Size(204, 68)
        Me.gboxKamoku.TabIndex = 14
        Me.gboxKamoku.TabStop = False
        Me.gboxKamoku.Text = "科目選択"
        '
        'rdoJKKamoku5
        '
        Me.rdoJKKamoku5.BackColor = System.Drawing.Color.Transparent
        Me.rdoJKKamoku5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoJKKamoku5.Location = New System.Drawing.Point(128, 19)
        Me.rdoJKKamoku5.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoJKKamoku5.Name = "rdoJKKamoku5"
        Me.rdoJKKamoku5.Size = New System.Drawing.Size(60, 16)
        Me.rdoJKKamoku5.TabIndex = 12
        Me.rdoJKKamoku5.Text = "範囲外"
        Me.rdoJKKamoku5.UseVisualStyleBackColor = False
        '
        'rdoJKKamoku4
        '
        Me.rdoJKKamoku4.BackColor = System.Drawing.Color.Transparent
        Me.rdoJKKamoku4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoJKKamoku4.Location = New System.Drawing.Point(83, 42)
        Me.rdoJKKamoku4.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoJKKamoku4.Name = "rdoJKKamoku4"
        Me.rdoJKKamoku4.Size = New System.Drawing.Size(61, 16)
        Me.rdoJKKamoku4.TabIndex = 11
        Me.rdoJKKamoku4.Text = "数学Ｂ"
        Me.rdoJKKamoku4.UseVisualStyleBackColor = False
        '
        'rdoJKKamoku3
        '
        Me.rdoJKKamoku3.BackColor = System.Drawing.Color.Transparent
        Me.rdoJKKamoku3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoJKKamoku3.Location = New System.Drawing.Point(83, 19)
        Me.rdoJKKamoku3.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoJKKamoku3.Name = "rdoJKKamoku3"
        Me.rdoJKKamoku3.Size = New System.Drawing.Size(61, 16)
        Me.rdoJKKamoku3.TabIndex = 10
        Me.rdoJKKamoku3.Text = "数学Ａ"
        Me.rdoJKKamoku3.UseVisualStyleBackColor = False
        '
        'rdoJKKamoku2
        '
        Me.rdoJKKamoku2.BackColor = System.Drawing.Color.Transparent
        Me.rdoJKKamoku2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoJKKamoku2.Location = New System.Drawing.Point(14, 42)
        Me.rdoJKKamoku2.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoJKKamoku2.Name = "rdoJKKamoku2"
        Me.rdoJKKamoku2.Size = New System.Drawing.Size(76, 16)
        Me.rdoJKKamoku2.TabIndex = 9
        Me.rdoJKKamoku2.Text = "理科総合"
        Me.rdoJKKamoku2.UseVisualStyleBackColor = False
        '
        'rdoJKKamoku1
        '
        Me.rdoJKKamoku1.BackColor = System.Drawing.Color.Transparent
        Me.rdoJKKamoku1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdoJKKamoku1.Location = New System.Drawing.Point(14, 19)
        Me.rdoJKKamoku1.Margin = New System.Windows.Forms.Padding(2)
        Me.rdoJKKamoku1.Name = "rdoJKKamoku1"
        Me.rdoJKKamoku1.Size = New System.Drawing.Size(98, 16)
        Me.rdoJKKamoku1.TabIndex = 8
        Me.rdoJKKamoku1.Text = "理科総合基礎"
        Me.rdoJKKamoku1.UseVisualStyleBackColor = False
        '
        'modeSakuin
        '
        Me.modeSakuin.BackColor = System.Drawing.Color.Gray
        Me.modeSakuin.Controls.Add(Me.btnJKSakuinExec)
        Me.modeSakuin.Controls.Add(Me.lboxJKSakuin)
        Me.modeSakuin.Controls.Add(Me.lblSakuin)
        Me.modeSakuin.Controls.Add(Me.pnlSakuin)
        Me.modeSakuin.Cursor = System.Windows.Forms.Cursors.Default
        Me.modeSakuin.Location = New System.Drawing.Point(4, 48)
        Me.modeSakuin.Margin = New System.Windows.Forms.Padding(2)
        Me.modeSakuin.Name = "modeSakuin"
        Me.modeSakuin.Size = New System.Drawing.Size(218, 330)
        Me.modeSakuin.TabIndex = 5
        Me.modeSakuin.Text = "索引検索"
        '
        'btnJKSakuinExec
        '
        Me.btnJKSakuinExec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJKSakuinExec.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnJKSakuinExec.Location = New System.Drawing.Point(75, 303)
        Me.btnJKSakuinExec.Margin = New System.Windows.Forms.Padding(2)
        Me.btnJKSakuinExec.Name = "btnJKSakuinExec"
        Me.btnJKSakuinExec.Size = New System.Drawing.Size(68, 24)
        Me.btnJKSakuinExec.TabIndex = 3
        Me.btnJKSakuinExec.Text = "実行"
        '
        'lboxJKSakuin
        '
        Me.lboxJKSakuin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lboxJKSakuin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lboxJKSakuin.ItemHeight = 12
        Me.lboxJKSakuin.Location = New System.Drawing.Point(3, 234)
        Me.lboxJKSakuin.Margin = New System.Windows.Forms.Padding(2)
        Me.lboxJKSakuin.Name = "lboxJKSakuin"
        Me.lboxJKSakuin.Size = New System.Drawing.Size(212, 64)
        Me.lboxJKSakuin.TabIndex = 2
        '
        'lblSakuin
        '
        Me.lblSakuin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSakuin.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblSakuin.ForeColor = System.Drawing.Color.White
        Me.lblSakuin.Location = New System.Drawing.Point(10, 10)
        Me.lblSakuin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSakuin.Name = "lblSakuin"
        Me.lblSakuin.Size = New System.Drawing.Size(174, 16)
        Me.lblSakuin.TabIndex = 0
        Me.lblSakuin.Text = "キーワードを選択してください"
        Me.lblSakuin.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pnlSakuin
        '
        Me.pnlSakuin.BackColor = System.Drawing.Color.White
        Me.pnlSakuin.Controls.Add(Me.btnSakuinWn)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinWo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinWa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinRo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinRe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinRu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinRi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinRa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinYo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinYu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinYa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinMo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinMe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinMu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinMi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinMa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinHo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinHe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinHu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinHi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinHa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinNo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinNe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinNu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinNi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinNa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinTo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinTe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinTu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinTi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinTa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinSo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinSe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinSu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinSi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinSa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinKo)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinKe)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinKu)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinKi)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinKa)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinO)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinE)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinU)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinI)
        Me.pnlSakuin.Controls.Add(Me.btnSakuinA)
        Me.pnlSakuin.Location = New System.Drawing.Point(3, 26)
        Me.pnlSakuin.Name = "pnlSakuin"
        Me.pnlSakuin.Size = New System.Drawing.Size(212, 206)
        Me.pnlSakuin.TabIndex = 1
        '
        'btnSakuinWn
        '
        Me.btnSakuinWn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSakuinWn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSakuinWn.Location = New System.Drawing.Point(169, 183)
        Me.btnSakuinWn.Name = "btnSakuinWn"
    End Sub
End Class
