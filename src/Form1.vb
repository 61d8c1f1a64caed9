''' <summary>
''' Collects design inputs for a two-endpoint calculation from the form and writes them to input.txt
''' in the a subfolder of the current directory. It then runs GSDSURV01.exe from that folder, waits
''' for it to exit, and copies selected fields of its test_7b.OUT file into the result boxes.
''' Button1_Click holds that whole pipeline, and the other handlers keep the inputs consistent
''' beforehand. TA and TF edits refresh Label22 with their sum. Changes to Label22 or NLOOK rebuild
''' ANALTIME_TextBox as one line per analysis, with that sum as the last line, and the ItemCheck
''' handlers make three checked lists single-choice.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim A1 As Double, DHR1 As Double, DHR2 As Double, CORREL As Double, TYPE1 As Double, TA As Double, TF As Double, SC1A As Double, SC2A As Double
        Dim information_j(5) As Double, tinterval As Double
        Dim NREP As Integer, ITIME As Integer, COPLA As Integer, CMRKS As Integer
        Dim COMPSIT As Integer, NBOSG As Integer, NCEN As Integer
        Dim TYPE2 As Double, Anal_time_v As String
        Dim Func1 As Integer, Func2 As Integer, WT As Integer
        Dim POWER As Double, ANAL_TIME As Integer, SCTL_TIME As Integer, df As Integer
        Dim NSS As Integer, analysis_addr As Integer, nlook_count As Integer
        Dim WORK_DIRECTORY As String
        Dim raw_data(99) As String

        ' All paths to the a subfolder are built from the process's current directory, so
        ' input.txt, the executable and the output are found only when the form runs from the
        ' folder that contains a.
        WORK_DIRECTORY = System.Environment.CurrentDirectory
        ' Val returns 0 for empty or non-numeric text, so an unfilled numeric box passes 0 to the
        ' file rather than stopping the click.
        A1 = Val(A1_TextBox.Text) '1.0 group sample rate
        DHR1 = Val(DHR1_TextBox.Text) 'EP1 of H1<>D1=H0
        DHR2 = Val(DHR2_TextBox.Text) 'EP2 of H1=1.0 EP1 of H0, H2=H1, d1=EP1 of H1
        CORREL = Val(CORREL_TextBox.Text) 'correlation coefficient R of two endpoints
        COPLA = 0
        ' The selected row is read, not the check marks: index 0 gives 1 and index 1 gives 2. With
        ' no selection the click stops before any file is written.
        If (COPLA_CheckedList.SelectedIndex = 0) Then
            COPLA = 1
        ElseIf (COPLA_CheckedList.SelectedIndex = 1) Then
            COPLA = 2
        Else
            MessageBox.Show("Please complete all inputs", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If (COMPSIT1_RadioButton.Checked = True) Then
            COMPSIT = 1
        ElseIf (COMPSIT2_RadioButton.Checked = True) Then
            COMPSIT = 2
        Else
            MessageBox.Show("Please complete all inputs", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'type1 error rate for one-sided test
        TYPE1 = Val(TYPE1EP1_TextBox.Text)
        TYPE2 = Val(TYPE1EP2_TextBox.Text)
        TA = Val(TA_TextBox.Text)
        ' A zero or negative TA is replaced by 0.0001, so the file never carries a non-positive
        ' TA; for example, an empty box gives Val 0, which becomes 0.0001.
        If (TA <= 0.0) Then
            TA = 0.0001
        End If
        TF = Val(TF_TextBox.Text)
        SC1A = Val(SC1A_TextBox.Text)
        SC2A = Val(SC2A_TextBox.Text)

        ' An empty NREP box, as left by SIMNO_RadioButton, writes NREP = 0 and NBOSG = 0. That
        ' same zero later keeps field 27 of the output out of EPTextbox.
        If String.IsNullOrEmpty(NREP_TexTBox.Text) Then
            NBOSG = 0
            NREP = 0   'empirical power will not be calculated
        Else
            NBOSG = 1
            NREP = Val(NREP_TexTBox.Text)
        End If

        ' NLOOK counts interim looks, and the final analysis adds one. NLOOK 2 gives 3 analyses,
        ' which needs at least 3 lines in ANALTIME_TextBox and fills information_j(0..2). The
        ' limit of six analyses matches the indices 0–5 of information_j.
        nlook_count = Val(NLOOK_TextBox.Text) + 1
        If (nlook_count >= 7 OrElse nlook_count > ANALTIME_TextBox.Lines.Length) Then 'not available, or a time line is missing
            MessageBox.Show("Please complete all inputs", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        For analysis_addr = 0 To nlook_count - 1
            information_j(analysis_addr) = Val(ANALTIME_TextBox.Lines(analysis_addr))
            Anal_time_v = Anal_time_v & information_j(analysis_addr) & " "
        Next

        Func1 = 0
        ' Index 0 maps to 2 and index 1 to 1. With no selection the click proceeds only when NLOOK
        ' is 0 or less, and then uses 1. NLOOK_TextBox_TextChanged clears and disables both lists
        ' in exactly that case.
        If (alphaFUNC1_CheckedList.SelectedIndex = 0) Then
            Func1 = 2
        ElseIf (alphaFUNC1_CheckedList.SelectedIndex = 1) Then
            Func1 = 1
        Else
            ' IntriumCnt is the form-level field, so this also overwrites the value shared with
            ' the TextChanged handlers.
            IntriumCnt = Val(NLOOK_TextBox.Text) + 1
            If (IntriumCnt > 1) Then
                MessageBox.Show("Please complete all inputs", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If (IntriumCnt <= 1) Then
                Func1 = 1
            End If
        End If

        Func2 = 0
        ' Same mapping and no-selection rule as Func1, applied to the second alpha-function list.
        If (alphaFUNC2_CheckedList.SelectedIndex = 0) Then
            Func2 = 2
        ElseIf (alphaFUNC2_CheckedList.SelectedIndex = 1) Then
            Func2 = 1
        Else
            IntriumCnt = Val(NLOOK_TextBox.Text) + 1
            If (IntriumCnt > 1) Then
                MessageBox.Show("Please complete all inputs", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If (IntriumCnt <= 1) Then
                Func2 = 1
            End If
        End If

        NSS = 0
        'Joint Power=POWER, Sample size=NSS
        If (RBPowerCal.Checked = True) Then
            ITIME = 1
            NSS = Val(GivenSampleSize_TextBox.Text)
            NCEN = NSS
            POWER = 0.00
        ElseIf (SSCAL_RB.Checked = True) Then
            ITIME = 2
            POWER = Val(POWER_TextBox.Text)
            NCEN = 0
        Else
            MessageBox.Show("Please complete all inputs", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' These values are fixed for every run and are written unchanged into the input file.
        CMRKS = 3
        WT = 1
        ANAL_TIME = 1
        SCTL_TIME = 1
        df = 3
        tinterval = 0.5
        ' input.txt gets three lines: NBOSG, ITIME, POWER and NSS, then a tab-separated header,
        ' then the values. Each Print leaves its line open so the following PrintLine finishes it,
        ' which splits both the header and the values across two calls. OpenMode.Output replaces
        ' any earlier file.
        FileOpen(1, IO.Path.Combine(WORK_DIRECTORY, "a", "input.txt"), OpenMode.Output)
        PrintLine(1, NBOSG, ITIME, POWER, NSS)
        Print(1, "NREP" + vbTab + "ITIME" + vbTab + "COPLA" + vbTab + "CMRKS" + vbTab + "COMPSIT" + vbTab + "NOBSG" + vbTab + "DHR1" + vbTab + "DHR2" + vbTab + "CORREL" + vbTab + "DHR1H1" + vbTab + "DHR2H1" + vbTab + "CORRELx" + vbTab + "TA" + vbTab + "TF" + vbTab)
        PrintLine(1, "SC1A" + vbTab + "SC2A" + vbTab + "A1" + vbTab + "NCEN" + vbTab + "TYPE1" + vbTab + "WT" + vbTab + "POWER" + vbTab + "DF" + vbTab + "NLOOK" + vbTab + "ICV" + vbTab + "FUNC1" + vbTab + "FUNC2" + vbTab + "ANAL_TIME(3)/INFOR_TIME(1/2)")
        Print(1, NREP, CMRKS, COPLA, WT, COMPSIT, NCEN, DHR1, DHR2, CORREL, DHR1, DHR2, CORREL, TA, TF, SC1A, SC2A, A1, ANAL_TIME)
        PrintLine(1, TYPE1, tinterval, POWER, SCTL_TIME, nlook_count, df, Func1, Func2, Anal_time_v)
        FileClose(1)
        '入力ファイル書き込み ここまで

        'プロセスを実行して、終了するまで待機する
        'プロセスを実行する
        '実行するファイルのパスを指定する
        Dim NN As Integer
        NN = 1
        If (NN = 1) Then
            ' The executable starts through the shell, and WaitForExit blocks the UI thread until
            ' it ends, so the form does not respond during the run. Its exit code and exit time
            ' are shown afterwards.
            Dim p As System.Diagnostics.Process = _
          System.Diagnostics.Process.Start( _
          IO.Path.Combine(WORK_DIRECTORY, "a", "GSDSURV01.exe"))

            '終了するまで待機する
            p.WaitForExit()

            '終了コードを表示する
            MessageBox.Show("終了しました。" + vbLf + _
                            "終了コード:" + p.ExitCode.ToString() + vbLf + _
                            "終了時間:" + p.ExitTime.ToString())
        ElseIf (NN = 2) Then
            'プロセスを作成する
            Dim p As New System.Diagnostics.Process()

            'ファイル名を指定する
            p.StartInfo.FileName = IO.Path.Combine(WORK_DIRECTORY, "a", "GSDSURV01.exe")
            'ShellExecuteを使用しない
            p.StartInfo.UseShellExecute = False
            'パイプで出力を取得する
            p.StartInfo.RedirectStandardOutput = True
            p.StartInfo.RedirectStandardInput = False
            'アプリケーションのウィンドウを表示しない
            p.StartInfo.CreateNoWindow = True
            'コマンド文字列を指定する
            p.StartInfo.Arguments = "/c dir c:\ /w"

            'アプリケーションを起動する
            p.Start()

            '終了するまで待機する
            p.WaitForExit()

            '終了コードを表示する
            MessageBox.Show("終了しました。" + vbLf + _
                            "終了コード:" + p.ExitCode.ToString() + vbLf + _
                            "終了時間:" + p.ExitTime.ToString())
        End If

        '出力ファイルから内容を読み込み
        FileOpen(2, IO.Path.Combine(WORK_DIRECTORY, "a", "test_7b.OUT"), OpenMode.Input)
        ' The first line of test_7b.OUT is skipped. After that, each Input call reads one
        ' delimited field, and the field's position, counted from 0, decides which box it fills.
        LineInput(2)
        analysis_addr = 0
        'データが取得できるまでデータを取得し続ける
        While Not EOF(2)
            'ファイルから1項目読み込む
            Input(2, raw_data(analysis_addr))
            ' Field 21 goes to NSSTextBox and 22 to the joint power box. Fields 23 and 24 go to
            ' the maximum event boxes, 25 and 26 to the average event boxes, and 27 to EPTextbox.
            ' Other positions are only stored in raw_data, which has slots 0–99.
            If (analysis_addr = 22) Then ' Joint Power 
                JntpoweTextBox.Text = ""
                JntpoweTextBox.AppendText(raw_data(22))
            ElseIf (analysis_addr = 27) Then
                EPTextbox.Text = ""
                ' Field 27 is shown only when simulations were requested (NREP > 0); otherwise the
                ' box is just cleared.
                If (NREP > 0) Then
                    EPTextbox.AppendText(raw_data(27))
                End If
            ElseIf (analysis_addr = 21) Then
                NSSTextBox.Text = ""
                NSSTextBox.AppendText(raw_data(21))
            ElseIf (analysis_addr = 23) Then
                MaxEventEP1.Text = ""
                MaxEventEP1.AppendText(raw_data(23))
            ElseIf (analysis_addr = 24) Then
                MaxEventEP2.Text = ""
                MaxEventEP2.AppendText(raw_data(24))
            ElseIf (analysis_addr = 25) Then
                AverageEventEP1.Text = ""
                AverageEventEP1.AppendText(raw_data(25))
            ElseIf (analysis_addr = 26) Then
                AverageEventEP2.Text = ""
                AverageEventEP2.AppendText(raw_data(26))
            End If
            analysis_addr = analysis_addr + 1
        End While
        FileClose(2)
    End Sub

    Private Sub TF_TextBox_TextChanged(sender As Object, e As EventArgs) Handles TF_TextBox.TextChanged
        ' Label22 shows TA + TF as a number; TA 2 and TF 1.5 give 3.5. Changing it fires
        ' Label22_TextChanged, which puts the sum on the last line of ANALTIME_TextBox.
        Label22.Text = Val(TA_TextBox.Text) + Val(TF_TextBox.Text)
    End Sub

    Private Sub TA_TextBox_TextChanged(sender As Object, e As EventArgs) Handles TA_TextBox.TextChanged
        Label22.Text = Val(TA_TextBox.Text) + Val(TF_TextBox.Text)
    End Sub
    ''' <summary>
    ''' Number of analyses including the final one (NLOOK + 1). Each handler recomputes it from
    ''' NLOOK_TextBox before use, so none relies on an earlier value.
    ''' </summary>
    Private IntriumCnt As Integer

    Private Sub NLOOK_TextBox_TextChanged(sender As Object, e As EventArgs) Handles NLOOK_TextBox.TextChanged
        Dim KK As Integer
        ' NLOOK 2 gives IntriumCnt 3, so the loop runs KK 1 to 2. Autonumberging then reads 1st
        ' Anal., 2nd Anal., final Anal., and ANALTIME_TextBox gets two blank lines followed by the
        ' TA + TF total: one line per analysis, as Button1_Click expects.
        IntriumCnt = Val(NLOOK_TextBox.Text) + 1
        ' Seven or more analyses are refused, and the time box is reset to the total only;
        ' Button1_Click rejects this count as well.
        If (IntriumCnt >= 7) Then 'not available
            Autonumberging.Text = "Too much" & vbCrLf & "Anal."
            ANALTIME_TextBox.Text = Label22.Text
        ElseIf (IntriumCnt = 1) Then 'NLOOK=0, Interium analysis is not requested
            Autonumberging.Text = "final Anal." & vbCrLf
            ANALTIME_TextBox.Text = Label22.Text
            alphaFUNC1_CheckedList.BackColor = Color.FromKnownColor(KnownColor.Control)
            alphaFUNC2_CheckedList.BackColor = Color.FromKnownColor(KnownColor.Control)
            alphaFUNC1_CheckedList.SelectionMode = SelectionMode.One
            alphaFUNC2_CheckedList.SelectionMode = SelectionMode.One
            For KK = 0 To alphaFUNC1_CheckedList.Items.Count - 1
                alphaFUNC1_CheckedList.SetItemChecked(KK, False)
            Next
            For KK = 0 To alphaFUNC2_CheckedList.Items.Count - 1
                alphaFUNC2_CheckedList.SetItemChecked(KK, False)
            Next
            alphaFUNC1_CheckedList.SelectionMode = SelectionMode.None
            alphaFUNC2_CheckedList.SelectionMode = SelectionMode.None
        ElseIf (IntriumCnt >= 2 & IntriumCnt <= 6) Then
            alphaFUNC1_CheckedList.BackColor = Color.FromKnownColor(KnownColor.Window)
            alphaFUNC2_CheckedList.BackColor = Color.FromKnownColor(KnownColor.Window)
            alphaFUNC1_CheckedList.SelectionMode = SelectionMode.One
            alphaFUNC2_CheckedList.SelectionMode = SelectionMode.One
            For KK = 1 To IntriumCnt - 1
                If (KK = 1) Then
                    Autonumberging.Text = "1st Anal." & vbCrLf
                    ANALTIME_TextBox.Text = vbCrLf
                ElseIf (KK = 2) Then
                    Autonumberging.AppendText("2nd Anal." & vbCrLf)
                    ANALTIME_TextBox.AppendText(vbCrLf)
                ElseIf (KK = 3) Then
                    Autonumberging.AppendText("3rd Anal." & vbCrLf)
                    ANALTIME_TextBox.AppendText(vbCrLf)
                Else
                    Autonumberging.AppendText(KK & "th Anal." & vbCrLf)
                    ANALTIME_TextBox.AppendText(vbCrLf)
                End If
            Next
            Autonumberging.AppendText("final Anal.")
            ANALTIME_TextBox.AppendText(Label22.Text)

        End If
        ' Focus returns to the NLOOK box after the other controls have been rewritten.
        NLOOK_TextBox.Focus()
    End Sub

    Private Sub Label22_TextChanged(sender As Object, e As EventArgs) Handles Label22.TextChanged
        Dim KK As Integer

        ' Rebuilds ANALTIME_TextBox like NLOOK_TextBox_TextChanged but leaves the labels and lists
        ' alone. As a result, every TA or TF edit resets the interim lines to blanks and discards
        ' interim times typed earlier.
        IntriumCnt = Val(NLOOK_TextBox.Text) + 1
        If (IntriumCnt >= 7) Then 'not available
            ANALTIME_TextBox.Text = Label22.Text
        ElseIf (IntriumCnt = 1) Then 'NLOOK=0, Interium analysis is not requested
            ANALTIME_TextBox.Text = Label22.Text
        ElseIf (IntriumCnt >= 2 & IntriumCnt <= 6) Then
            For KK = 1 To IntriumCnt - 1
                If (KK = 1) Then
                    ANALTIME_TextBox.Text = vbCrLf
                ElseIf (KK = 2) Then
                    ANALTIME_TextBox.AppendText(vbCrLf)
                ElseIf (KK = 3) Then
                    ANALTIME_TextBox.AppendText(vbCrLf)
                Else
                    ANALTIME_TextBox.AppendText(vbCrLf)
                End If
            Next
            ANALTIME_TextBox.AppendText(Label22.Text)
        End If
    End Sub

    Private Sub CheckedListCopula_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles COPLA_CheckedList.ItemCheck
        Dim i As Integer
        With COPLA_CheckedList
            ' CurrentValue is the state before the change, so this runs only when an item is being
            ' checked, and it clears every other checked item. The nested SetItemChecked raises
            ' ItemCheck again with CurrentValue Checked, which skips the loop, so the handler does
            ' not recurse further.
            If e.CurrentValue = CheckState.Unchecked Then
                For i = 0 To .Items.Count - 1
                    If .GetItemCheckState(i) = CheckState.Checked _
                    AndAlso i <> e.Index Then
                        .SetItemChecked(i, False)
                    End If
                Next

            End If
        End With
    End Sub

    Private Sub CheckedList_EP1alpha_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles alphaFUNC1_CheckedList.ItemCheck
        Dim i As Integer
        With alphaFUNC1_CheckedList
            ' Same single-choice rule as the copula list, applied to the first alpha-function
            ' list.
            If e.CurrentValue = CheckState.Unchecked Then
                For i = 0 To .Items.Count - 1
                    If .GetItemCheckState(i) = CheckState.Checked _
                    AndAlso i <> e.Index Then
                        .SetItemChecked(i, False)
                    End If
                Next

            End If
        End With
    End Sub

    Private Sub CheckedList_EP2alpha_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles alphaFUNC2_CheckedList.ItemCheck
        Dim i As Integer
        With alphaFUNC2_CheckedList
            ' Same single-choice rule as the copula list, applied to the second alpha-function
            ' list.
            If e.CurrentValue = CheckState.Unchecked Then
                For i = 0 To .Items.Count - 1
                    If .GetItemCheckState(i) = CheckState.Checked _
                    AndAlso i <> e.Index Then
                        .SetItemChecked(i, False)
                    End If
                Next

            End If
        End With
    End Sub

    Private Sub RBPowerCal_CheckedChanged(sender As Object, e As EventArgs) Handles RBPowerCal.CheckedChanged
        ' In power-calculation mode the power box is emptied, greyed and locked, so Button1_Click
        ' works only from the given sample size. Focus then moves to the sample-size box.
        If (RBPowerCal.Checked = True) Then 'white to grey, power can't be inputed
            POWER_TextBox.BackColor = Color.FromKnownColor(KnownColor.ControlDark)
            POWER_TextBox.ReadOnly = True
            POWER_TextBox.Text = ""
            GivenSampleSize_TextBox.Focus()
        ElseIf (RBPowerCal.Checked = False) Then 'grey to white, power can be inputed
            POWER_TextBox.BackColor = Color.FromKnownColor(KnownColor.Control)
            POWER_TextBox.ReadOnly = False
        End If

    End Sub

    Private Sub SSCAL_CheckedChanged(sender As Object, e As EventArgs) Handles SSCAL_RB.CheckedChanged
        ' Sample-size mode mirrors RBPowerCal: the sample-size box is emptied and locked while the
        ' target power is entered.
        If (SSCAL_RB.Checked = True) Then 'white to grey, sample size can't be inputed
            GivenSampleSize_TextBox.BackColor = Color.FromKnownColor(KnownColor.ControlDark)
            GivenSampleSize_TextBox.ReadOnly = True
            GivenSampleSize_TextBox.Text = ""
            POWER_TextBox.Focus()
        ElseIf (SSCAL_RB.Checked = False) Then 'grey to white, sample size can be inputed
            GivenSampleSize_TextBox.BackColor = Color.FromKnownColor(KnownColor.Control)
            GivenSampleSize_TextBox.ReadOnly = False
        End If
    End Sub

    Private Sub SIMNO_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SIMNO_RadioButton.CheckedChanged 'simulation is not made
        ' Turning simulations off empties NREP_TexTBox, which Button1_Click reads as NREP = 0 and
        ' NBOSG = 0.
        If (SIMNO_RadioButton.Checked = True) Then 'white to grey, number of simulations can't be inputed
            NREP_TexTBox.BackColor = Color.FromKnownColor(KnownColor.ControlDark)
            NREP_TexTBox.ReadOnly = True
            NREP_TexTBox.Text = ""
        ElseIf (SIMNO_RadioButton.Checked = False) Then 'grey to white, number of simulations can be inputed
            NREP_TexTBox.BackColor = Color.FromKnownColor(KnownColor.Control)
            NREP_TexTBox.ReadOnly = False
        End If
    End Sub

    Private Sub SIMYES_RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SIMYES_RadioButton.CheckedChanged
        ' Only moves focus to the replication count; the box is unlocked by the SIMNO handler when
        ' that button loses its check.
        If (SIMYES_RadioButton.Checked = True) Then
            NREP_TexTBox.Focus()
        End If

    End Sub

End Class
