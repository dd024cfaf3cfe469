''' <summary>
''' Edits one block of the shared array D, which is kept in a random-access file named by savefile,
''' where element i lives in record i + 3. On load it reads records into D, shows D(101) to D(122)
''' in text boxes, and shows D(100), D(103) and D(107) as 1-based list selections. Button301 reads
''' the fields back, checks each against hard and soft limits, and on confirmation writes D(100) to
''' D(229) back. D(1) chooses between tf and kN units, which changes both the unit labels and
''' several upper limits. Load and Button301 each open the file with a fresh FreeFile number and
''' close it before returning; FFORM3 set to "OLD" after a save makes later loads read the saved
''' values.
''' </summary>
Public Class Form3
    Inherits System.Windows.Forms.Form

    Private drawflag As Boolean

    ''' <summary>
    ''' Fills the form from the file in every case except one: FFORM3 is not "OLD" while FFORM2 is
    ''' "OLD". In that case it only clears the fields and list selections and closes the file,
    ''' leaving the labels as they were.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'データファイルオープン
        filenum = FreeFile()
        ' Random mode with no record length given; every FileGet and FilePut in this form
        ' addresses records by number through the same index + 3 mapping.
        FileOpen(filenum, savefile, OpenMode.Random)

        '入力データの引渡し
        If FFORM3 <> "OLD" Then
            Dim other As New Form2()
            ' Only this combination skips the reads; when FFORM3 is "OLD" the file is read
            ' whatever FFORM2 holds.
            If FFORM2 = "OLD" Then
                Call TextBoxCls()
                FileClose(filenum)
                ' label0 is the end of the method, so this path sets no list selection and calls
                ' no LabelCls.
                GoTo label0
            End If
        End If

        Call TextBoxCls()
        ' LabelCls runs before the reads below, so it picks units from the D(1) value already in
        ' memory when the form opens.
        Call LabelCls()
        '入力変数の初期化
        For I = 0 To 32
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        For I = 100 To 229
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I
        'データファイルクローズ
        FileClose(filenum)

        ' Each value is shown with thousands separators and three decimals, so 1234.5 shows as
        ' "1,234.500" and 0 as "0.000"; Button301 later reads these same strings back into D.
        TextBox301.Text = Format(D(101), "###,##0.000")
        TextBox302.Text = Format(D(102), "###,##0.000")
        TextBox303.Text = Format(D(104), "###,##0.000")
        TextBox304.Text = Format(D(105), "###,##0.000")
        TextBox305.Text = Format(D(106), "###,##0.000")
        TextBox306.Text = Format(D(108), "###,##0.000")
        TextBox307.Text = Format(D(109), "###,##0.000")
        TextBox308.Text = Format(D(110), "###,##0.000")
        TextBox309.Text = Format(D(111), "###,##0.000")
        TextBox310.Text = Format(D(112), "###,##0.000")
        TextBox311.Text = Format(D(113), "###,##0.000")
        TextBox312.Text = Format(D(114), "###,##0.000")
        TextBox313.Text = Format(D(115), "###,##0.000")
        TextBox314.Text = Format(D(116), "###,##0.000")
        TextBox315.Text = Format(D(117), "###,##0.000")
        TextBox316.Text = Format(D(118), "###,##0.000")

        TextBox1.Text = Format(D(119), "###,##0.000")
        TextBox2.Text = Format(D(120), "###,##0.000")
        TextBox3.Text = Format(D(121), "###,##0.000")
        TextBox4.Text = Format(D(122), "###,##0.000")

        ' D(100), D(103) and D(107) are stored 1-based while SelectedIndex is 0-based: a stored 3
        ' selects index 2, the third item, and a stored 0 gives -1, which leaves the list with
        ' nothing selected.
        I1 = D(100) - 1
        I2 = D(103) - 1
        I3 = D(107) - 1

        CheckedListBox1.SelectedIndex = I1
        CheckedListBox2.SelectedIndex = I2
        CheckedListBox3.SelectedIndex = I3

label0:

    End Sub

    ''' <summary>
    ''' Reads every field into D, checks it, and writes D(100) to D(229) back on confirmation. A
    ''' failed check closes the file and returns with focus on the field, so the form stays open and
    ''' nothing is written; a field that is empty or not a number does the same, without the focus.
    ''' </summary>
    Private Sub Button301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button301.Click

        ' A new FreeFile number on each click; the file stays open during the checks, and every
        ' exit below closes it, either through labelf or in the confirmation branch.
        filenum = FreeFile() '現在使用されていないフリーのファイル番号
        FileOpen(filenum, savefile, OpenMode.Random)

        ' An empty or non-numeric field fails its conversion and goes to labele.
        On Error GoTo labele
        D(101) = TextBox301.Text
        D(102) = TextBox302.Text
        D(104) = TextBox303.Text
        D(105) = TextBox304.Text
        D(106) = TextBox305.Text
        D(108) = TextBox306.Text
        D(109) = TextBox307.Text
        D(110) = TextBox308.Text
        D(111) = TextBox309.Text
        D(112) = TextBox310.Text
        D(113) = TextBox311.Text
        D(114) = TextBox312.Text
        D(115) = TextBox313.Text
        D(116) = TextBox314.Text
        D(117) = TextBox315.Text
        D(118) = TextBox316.Text
        D(119) = TextBox1.Text
        D(120) = TextBox2.Text
        D(121) = TextBox3.Text
        D(122) = TextBox4.Text
        ' Switches the handler off so that later faults are not mistaken for a bad field and
        ' reported with the labele message.
        On Error GoTo 0

        ' SelectedIndex is -1 when nothing is selected, so an empty list becomes 0 here and fails
        ' the 1 to 6 check below; picking the first item gives 1.
        D(100) = CheckedListBox1.SelectedIndex + 1
        D(103) = CheckedListBox2.SelectedIndex + 1
        D(107) = CheckedListBox3.SelectedIndex + 1
        '
        If D(100) < 1 Or D(100) > 6 Then
            Msg = MsgBox("控木使用材データの選択が未入力です", MsgBoxStyle.OkOnly, "データ入力ミス")
            CheckedListBox1.Focus()
            GoTo labelf
        End If
        ' Zero is rejected along with negatives: lengths and diameters must be strictly positive.
        If D(101) <= 0.0 Then
            Msg = MsgBox("控木控長が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox301.Focus()
            GoTo labelf
        End If
        ' An OkOnly message is a hard stop. A YesNo message is a soft limit: Yes means the user
        ' wants to change the value, so focus moves there and the click ends; No accepts the value
        ' and checking continues.
        If D(101) > 10.0 Then
            Msg = MsgBox("控木控長が10m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "控長の可否")
                TextBox301.Focus()
                GoTo labelf
            End If
        End If
        If D(102) <= 0.0 Then
            Msg = MsgBox("控木末口径が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox302.Focus()
            GoTo labelf
        End If
        ' Diameters get a soft limit of 1.0 against 10.0 for lengths, so 1.2 asks here while 0.3
        ' passes silently.
        If D(102) > 1.0 Then
            Msg = MsgBox("控木末口径が1m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "末口径の可否")
                TextBox302.Focus()
                GoTo labelf
            End If
        End If
        If D(103) < 1 Or D(103) > 6 Then
            Msg = MsgBox("杭木使用材データの選択が未入力です", MsgBoxStyle.OkOnly, "データ入力ミス")
            CheckedListBox2.Focus()
            GoTo labelf
        End If
        If D(104) <= 0.0 Then
            Msg = MsgBox("杭木杭長が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox303.Focus()
            GoTo labelf
        End If
        If D(104) > 10.0 Then
            Msg = MsgBox("杭木杭長が10m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "杭木杭長の可否")
                TextBox303.Focus()
                GoTo labelf
            End If
        End If
        If D(105) <= 0.0 Then
            Msg = MsgBox("杭木間隔が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox304.Focus()
            GoTo labelf
        End If
        If D(105) > 10.0 Then
            Msg = MsgBox("杭木間隔が10m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "杭木間隔の可否")
                TextBox304.Focus()
                GoTo labelf
            End If
        End If
        If D(106) <= 0.0 Then
            Msg = MsgBox("杭木末口径が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox305.Focus()
            GoTo labelf
        End If
        If D(106) > 1.0 Then
            Msg = MsgBox("杭木末口径が1m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "杭木末口径の可否")
                TextBox305.Focus()
                GoTo labelf
            End If
        End If
        If D(107) < 1 Or D(107) > 6 Then
            Msg = MsgBox("使用材データの選択が未入力です", MsgBoxStyle.OkOnly, "データ入力ミス")
            CheckedListBox3.Focus()
            GoTo labelf
        End If
        If D(108) <= 0.0 Then
            Msg = MsgBox("横木長が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox306.Focus()
            GoTo labelf
        End If
        If D(108) > 10.0 Then
            Msg = MsgBox("横木長が10m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "横木長の可否")
                TextBox306.Focus()
                GoTo labelf
            End If
        End If
        If D(109) <= 0.0 Then
            Msg = MsgBox("横木末口径が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox307.Focus()
            GoTo labelf
        End If
        If D(109) > 1.0 Then
            Msg = MsgBox("横木末口径が1m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "横木末口径の可否")
                TextBox307.Focus()
                GoTo labelf
            End If
        End If
        If D(110) <= 0.0 Then
            Msg = MsgBox("のり長が0m以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox308.Focus()
            GoTo labelf
        End If
        If D(110) > 10.0 Then
            Msg = MsgBox("のり長が10m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "のり長の可否")
                TextBox308.Focus()
                GoTo labelf
            End If
        End If
        If D(111) <= 0.0 Then
            Msg = MsgBox("のり勾配が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox309.Focus()
            GoTo labelf
        End If
        If D(111) > 10.0 Then
            Msg = MsgBox("のり勾配1:10以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "のり勾配の可否")
                TextBox309.Focus()
                GoTo labelf
            End If
        End If
        If D(112) <= 0.0 Then
            Msg = MsgBox("壁体土の単重が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox310.Focus()
            GoTo labelf
        End If
        ' D(1) selects units: 1 checks against tf limits and 2 against kN limits ten times larger,
        ' e.g. a unit weight of 18 passes under D(1) = 2 but asks under D(1) = 1. Here No jumps to
        ' label1 over the kN check, which cannot fire while D(1) is 1.
        If D(1) = 1 And D(112) > 10.0 Then
            Msg = MsgBox("壁体土の単重が10tf/m3以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg <> MsgBoxResult.Yes Then
                GoTo label1
            End If
            MsgBox("変更する", MsgBoxStyle.OkOnly, "壁体土の単重の可否")
            TextBox310.Focus()
            GoTo labelf
        End If
        ' A D(1) other than 1 or 2 skips both upper checks, so only the lower bound applies; the
        ' same holds for the other unit-dependent fields below.
        If D(1) = 2 And D(112) > 100 Then
            Msg = MsgBox("壁体土の単重が100kN/m3以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "壁体土の単重の可否")
                TextBox310.Focus()
                GoTo labelf
            End If
        End If
label1:
        ' Unlike the wall soil weight, zero is accepted here; only negatives are rejected.
        If D(113) < 0.0 Then
            Msg = MsgBox("背面土の単重の負値は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox311.Focus()
            GoTo labelf
        End If
        If D(1) = 1 And D(113) > 10.0 Then
            Msg = MsgBox("背面土の単重が10tf/m3以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg <> MsgBoxResult.Yes Then
                GoTo label2
            End If
            MsgBox("変更する", MsgBoxStyle.OkOnly, "背面土の単重の可否")
            TextBox311.Focus()
            GoTo labelf
        End If
        If D(1) = 2 And D(113) > 100 Then
            Msg = MsgBox("背面土の単重が100kN/m3以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "背面土の単重の可否")
                TextBox311.Focus()
                GoTo labelf
            End If
        End If
label2:
        ' Angles are in degrees: a negative value is a hard stop and anything above 45 is a soft
        ' limit.
        If D(114) < 0.0 Then
            Msg = MsgBox("背面土の内部摩擦角の負値は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox312.Focus()
            GoTo labelf
        End If
        If D(114) > 45.0 Then
            Msg = MsgBox("背面土の内部摩擦角が45°以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "背面土の内部摩擦角の可否")
                TextBox312.Focus()
                GoTo labelf
            End If
        End If
        If D(115) < 0.0 Then
            Msg = MsgBox("背面土の粘着力の負値は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox313.Focus()
            GoTo labelf
        End If
        ' Cohesion limits are 100 tf/m2 and 1,000 kN/m2, the same tenfold step as the unit
        ' weights.
        If D(1) = 1 And D(115) > 100.0 Then
            Msg = MsgBox("背面土の粘着力が100tf/m2以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg <> MsgBoxResult.Yes Then
                GoTo label3
            End If
            MsgBox("変更する", MsgBoxStyle.OkOnly, "背面土の粘着力の可否")
            TextBox313.Focus()
            GoTo labelf
        End If
        If D(1) = 2 And D(115) > 1000.0 Then
            Msg = MsgBox("背面土の粘着力が1,000kN/m2以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "背面土の粘着力の可否")
                TextBox313.Focus()
                GoTo labelf
            End If
        End If
label3:
        If D(116) < 0.0 Then
            ' A negative slope angle is only a soft warning: answering No keeps it and jumps to
            ' label4, past the upper check.
            Msg = MsgBox("背面盛土の傾斜角が負値です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg <> MsgBoxResult.Yes Then
                GoTo label4
            End If
            MsgBox("変更する", MsgBoxStyle.OkOnly, "背面盛土の傾斜角の可否")
            TextBox314.Focus()
            GoTo labelf
        End If
        If D(116) > 45.0 Then
            Msg = MsgBox("背面盛土の傾斜角が45°以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "背面盛土の傾斜角の可否")
                TextBox314.Focus()
                GoTo labelf
            End If
        End If
label4:
        If D(119) < 0.0 Then
            Msg = MsgBox("背面土の法尻位置が負は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox1.Focus()
            GoTo labelf
        End If
        If D(119) > 10.0 Then
            Msg = MsgBox("背面土の法尻位置が10m以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "背面土の法尻位置の可否")
                TextBox1.Focus()
                GoTo labelf
            End If
        End If
        ' Cross-field rule: the wall friction angle D(117) may not exceed the internal friction
        ' angle D(114), so 35 against 30 stops here while equal values pass. It is an OkOnly stop,
        ' and D(117) has no range check of its own.
        If D(117) > D(114) Then
            Msg = MsgBox("背面土と壁体丸太面との摩擦角が内部摩擦角以上です、変更します！", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox315.Focus()
            GoTo labelf
        End If
        ' Only upper limits are checked for D(120), so zero and negative loads pass.
        If D(1) = 1 And D(120) > 10.0 Then
            Msg = MsgBox("地表面載荷荷重が10tf/m2以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg <> MsgBoxResult.Yes Then
                GoTo label5
            End If
            MsgBox("変更する", MsgBoxStyle.OkOnly, "地表面載荷荷重の可否")
            TextBox2.Focus()
            GoTo labelf
        End If
        If D(1) = 2 And D(120) > 100 Then
            Msg = MsgBox("地表面載荷荷重が100kN/m2以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "地表面載荷荷重の可否")
                TextBox2.Focus()
                GoTo labelf
            End If
        End If
label5:
        If D(121) <= 0.0 Then
            Msg = MsgBox("摩擦係数が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox3.Focus()
            GoTo labelf
        End If
        ' The friction coefficient must be above 0, and above 0.6 asks: 0.5 passes and 0.7
        ' prompts.
        If D(121) > 0.6 Then
            Msg = MsgBox("摩擦係数が0.6以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "摩擦係数の可否")
                TextBox3.Focus()
                GoTo labelf
            End If
        End If
        If D(122) < 0.0 Then
            Msg = MsgBox("基礎地盤の粘着力の負値は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox4.Focus()
            GoTo labelf
        End If
        If D(1) = 1 And D(122) > 100.0 Then
            Msg = MsgBox("基礎地盤の粘着力が100tf/m2以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg <> MsgBoxResult.Yes Then
                GoTo label6
            End If
            MsgBox("変更する", MsgBoxStyle.OkOnly, "基礎地盤の粘着力の可否")
            TextBox4.Focus()
            GoTo labelf
        End If
        If D(1) = 2 And D(122) > 1000.0 Then
            Msg = MsgBox("基礎地盤の粘着力が1,000kN/m2以上です？変更しますか！", MsgBoxStyle.YesNo, "データ入力ミス")
            If Msg = MsgBoxResult.Yes Then
                MsgBox("変更する", MsgBoxStyle.OkOnly, "基礎地盤の粘着力の可否")
                TextBox4.Focus()
                GoTo labelf
            End If
        End If
label6:
        ' D(118) is checked last, matching its place after TextBox4 in the Enter chain; it has a
        ' lower bound only.
        If D(118) <= 0.0 Then
            Msg = MsgBox("地耐力が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox316.Focus()
            GoTo labelf
        End If

        ' Reached only when every check passed; jumps over both error exits to the confirmation.
        GoTo label7
' Entered through the On Error handler; falls through into labelf so the file is closed in this
' case too.
labele:
        Msg = MsgBox("未入力または数値でないデータがあります", MsgBoxStyle.OkOnly, "データ入力ミス")
' Common exit for failed checks: closes the file and leaves the form open with the typed values in
' place.
labelf:
        FileClose(filenum)
        Exit Sub
label7:

        Msg = MsgBox("入力終了ＯＫ", MsgBoxStyle.YesNo)
        ' No clears the fields without writing anything, though D(100) to D(122) already hold the
        ' new values in memory.
        If Msg = MsgBoxResult.No Then
            FileClose(filenum)
            Call TextBoxCls()
            Exit Sub
        End If
        ' Writes D(100) to D(229) to records 103 to 232, the same index + 3 mapping Load uses;
        ' entries this form does not show, D(123) and up, are written back with whatever D holds.
        J = 100 + 3
        For I = 100 To 229
            FilePut(filenum, D(I), J)
            J = J + 1
        Next I
        ' データファイルクローズ
        FileClose(filenum)
        ' FFORM3 = "OLD" makes the next Load read the saved records even when FFORM2 is "OLD";
        ' NEW3 is set to 9999 only on this completed-save path.
        FFORM3 = "OLD"
        NEW3 = 9999
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks about re-entry: No closes filenum and the form without saving; Yes clears the fields
    ''' and selections and keeps the form open.
    ''' </summary>
    Private Sub Button302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button302.Click
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = MsgBoxResult.No Then
            '             データファイルクローズ
            FileClose(filenum)
            Me.Close()
            Exit Sub
        Else
            Call TextBoxCls()
            ' 999 differs from the 9999 set by a confirmed save in Button301, so the two outcomes
            ' leave different NEW3 values.
            NEW3 = 999
            Exit Sub
        End If
    End Sub


    Private Sub Form3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub

    ''' <summary>
    ''' Enter moves focus through a fixed cycle: CheckedListBox1, TextBox301, TextBox302,
    ''' CheckedListBox2, TextBox303 to TextBox305, CheckedListBox3, TextBox306 to TextBox314,
    ''' TextBox1, TextBox315, TextBox2 to TextBox4, TextBox316 and back to CheckedListBox1.
    ''' Button301 checks fields in this same order, so a new field needs a place in both.
    ''' </summary>
    Private Sub CheckedListBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox301.Focus()
        End If
    End Sub

    Private Sub TextBox301_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox301.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox302.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The second list follows the two fields that belong to the first list's group, as in the
    ''' check order.
    ''' </summary>
    Private Sub TextBox302_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox302.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            CheckedListBox2.Focus()
        End If
    End Sub

    Private Sub CheckedListBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox2.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox303.Focus()
        End If
    End Sub

    Private Sub TextBox303_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox303.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox304.Focus()
        End If
    End Sub

    Private Sub TextBox304_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox304.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox305.Focus()
        End If
    End Sub

    Private Sub TextBox305_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox305.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            CheckedListBox3.Focus()
        End If
    End Sub

    Private Sub CheckedListBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox3.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox306.Focus()
        End If
    End Sub

    Private Sub TextBox306_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox306.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox307.Focus()
        End If
    End Sub

    Private Sub TextBox307_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox307.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox308.Focus()
        End If
    End Sub

    Private Sub TextBox308_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox308.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox309.Focus()
        End If
    End Sub

    Private Sub TextBox309_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox309.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox310.Focus()
        End If
    End Sub

    Private Sub TextBox310_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox310.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox311.Focus()
        End If
    End Sub

    Private Sub TextBox311_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox311.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox312.Focus()
        End If
    End Sub

    Private Sub TextBox312_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox312.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox313.Focus()
        End If
    End Sub

    Private Sub TextBox313_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox313.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox314.Focus()
        End If
    End Sub

    ''' <summary>
    ''' TextBox1, holding D(119), follows TextBox314 here rather than the other TextBox1 to TextBox4
    ''' fields, matching where Button301 checks D(119).
    ''' </summary>
    Private Sub TextBox314_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox314.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox1.Focus()
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox315.Focus()
        End If
    End Sub

    ''' <summary>
    ''' TextBox315 leads on to TextBox2; at this point Button301 compares D(117) from TextBox315
    ''' with D(114).
    ''' </summary>
    Private Sub TextBox315_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox315.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox2.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox4.Focus()
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            TextBox316.Focus()
        End If
    End Sub

    ''' <summary>
    ''' TextBox316 closes the cycle by returning to the first list.
    ''' </summary>
    Private Sub TextBox316_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox316.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            CheckedListBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears all 20 text boxes and the selection in the three lists. ClearSelected removes the
    ''' highlight only, not the check marks; since Button301 reads SelectedIndex, a cleared list
    ''' becomes 0 in D and fails its 1 to 6 check. D itself is left unchanged.
    ''' </summary>
    Private Sub TextBoxCls()

        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox301.Text = ""
        TextBox302.Text = ""
        TextBox303.Text = ""
        TextBox304.Text = ""
        TextBox305.Text = ""
        TextBox306.Text = ""
        TextBox307.Text = ""
        TextBox308.Text = ""
        TextBox309.Text = ""
        TextBox310.Text = ""
        TextBox311.Text = ""
        TextBox312.Text = ""
        TextBox313.Text = ""
        TextBox314.Text = ""
        TextBox315.Text = ""
        TextBox316.Text = ""
        CheckedListBox1.ClearSelected()
        CheckedListBox2.ClearSelected()
        CheckedListBox3.ClearSelected()
    End Sub

    ''' <summary>
    ''' Relabels the six fields whose units depend on D(1): 1 gives tf/m3 and tf/m2, 2 gives kN/m3
    ''' and kN/m2, and any other value leaves the labels unchanged. Five of them are the quantities
    ''' whose upper limits Button301 picks by D(1); the sixth is the bearing capacity label.
    ''' </summary>
    Private Sub LabelCls()
        Select Case D(1)
            Case 1
                Label311.Text = " 壁体土の単位重量　     ：γ1(tf/m3)"
                Label312.Text = " 背面土の単位重量　     ：γ (tf/m3)"
                Label314.Text = " 背面土の粘着力       　：Ｃ (tf/m2)"
                Label4.Text = " 地表面載荷荷重       　：ｑ (tf/m2)"
                Label317.Text = " 地耐力（常時）　　     ：Ｑa(tf/m2)"
                Label6.Text = " 基礎地盤の粘着力     　：Ｃ'(tf/m2)"
            Case 2
                Label311.Text = " 壁体土の単位重量　     ：γ1(kN/m3)"
                Label312.Text = " 背面土の単位重量　     ：γ (kN/m3)"
                Label314.Text = " 背面土の粘着力       　：Ｃ (kN/m2)"
                Label4.Text = " 地表面載荷荷重       　：ｑ (kN/m2)"
                Label317.Text = " 地耐力（常時）　　     ：Ｑa(kN/m2)"
                Label6.Text = " 基礎地盤の粘着力     　：Ｃ'(kN/m2)"
        End Select
    End Sub
    Private Sub Label303_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label303.Click

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub GroupBox301_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox301.Enter

    End Sub
End Class
