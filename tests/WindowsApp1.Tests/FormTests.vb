''' <summary>
''' Drives Form1 directly, without running the engine, and checks what the window does on its own:
''' its startup defaults, how the interim count rebuilds the analysis labels and the time box, how
''' TA and TF set the final time, how Compute refuses incomplete input, and how mode switches and
''' checked lists behave. Each test starts from a fresh shown form from NewForm. The validation test
''' also takes a working folder from WorkDir, so it can prove that a refused Compute writes neither
''' input.txt nor test_7b.OUT into a/.
''' </summary>
Public Class FormTests
    <Fact>
    Sub StartShowsTheWindowWithItsDefaults()
        ' The program's entry point is declared in Form1, so starting it shows this window.
        Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Dim f As Form1 = NewForm()
        Assert.Equal("Needed Sample Sizes for Group-sequential Bivariate Weighted Logrank-Test", f.Text)
        Assert.Equal("0", f.TA_TextBox.Text)
        Assert.Equal("36", f.TF_TextBox.Text)
        Assert.Equal("36", f.Label22.Text)
        Assert.Equal("36", f.ANALTIME_TextBox.Text)
        Assert.Equal("final Anal.", f.Autonumberging.Text.Trim())
    End Sub

    <Fact>
    Sub InterimCountRebuildsTheAnalysisListAndTimeBox()
        Dim f As Form1 = NewForm()
        f.NLOOK_TextBox.Text = "4"
        ' Four interims give four numbered labels plus the final one, and the time box gets one
        ' blank line per interim above the final time of 36 (TA 0 + TF 36).
        Assert.Equal({"1st Anal.", "2nd Anal.", "3rd Anal.", "4th Anal.", "final Anal."}, f.Autonumberging.Lines)
        Assert.Equal({"", "", "", "", "36"}, f.ANALTIME_TextBox.Lines)
        Assert.Equal(SelectionMode.One, f.alphaFUNC1_CheckedList.SelectionMode)
        f.NLOOK_TextBox.Text = "6"
        ' Six interims are more than the form accepts, so the labels say so and the time box falls
        ' back to the final time alone.
        Assert.Equal({"Too much", "Anal."}, f.Autonumberging.Lines)
        Assert.Equal("36", f.ANALTIME_TextBox.Text)
        Pick(f.alphaFUNC1_CheckedList, 0)
        ' With no interim left, the spending function check and selection are both cleared.
        f.NLOOK_TextBox.Text = "0"
        Assert.Equal("final Anal.", f.Autonumberging.Text.Trim())
        Assert.Equal("36", f.ANALTIME_TextBox.Text)
        Assert.Equal(0, f.alphaFUNC1_CheckedList.CheckedItems.Count)
        Assert.Equal(-1, f.alphaFUNC1_CheckedList.SelectedIndex)
    End Sub

    <Fact>
    Sub FinalAnalysisTimeFollowsTAPlusTF()
        Dim f As Form1 = NewForm()
        f.NLOOK_TextBox.Text = "1"
        f.TA_TextBox.Text = "12"
        ' The final time is TA + TF, here 12 + 36 = 48, and it replaces the time box's last line.
        Assert.Equal("48", f.Label22.Text)
        Assert.Equal({"", "48"}, f.ANALTIME_TextBox.Lines)
        f.TF_TextBox.Text = "24"
        Assert.Equal("36", f.Label22.Text)
        Assert.Equal({"", "36"}, f.ANALTIME_TextBox.Lines)
    End Sub

    <Fact>
    Sub IncompleteInputsShowTheErrorAndRunNothing()
        Dim dir As String = WorkDir()
        ' 0 copula, 1 composing choice, 2 problem type, 3 spending function with an interim,
        ' 4 six interims ("Too much") with a time on each line, 5 a missing interim time line
        For unset As Integer = 0 To 5
            Dim f As Form1 = NewForm()
            If unset <> 0 Then Pick(f.COPLA_CheckedList, 0)
            If unset <> 1 Then f.COMPSIT1_RadioButton.Checked = True
            If unset <> 2 Then f.RBPowerCal.Checked = True
            ' One interim with no spending function picked.
            If unset = 3 Then f.NLOOK_TextBox.Text = "1"
            If unset = 4 Then
                f.NLOOK_TextBox.Text = "6"
                f.ANALTIME_TextBox.Lines = {"6", "12", "18", "24", "30", "33", "36"}
            ElseIf unset = 5 Then
                f.NLOOK_TextBox.Text = "2"
                ' Two interims need three time lines, but only two are given.
                f.ANALTIME_TextBox.Lines = {"12", "36"}
            End If
            f.GivenSampleSize_TextBox.Text = "300"
            ' Exactly one dialog, the error one, must open, and no input file may appear, so
            ' validation has to finish before anything is written.
            Assert.Equal({"エラー"}, Compute(f))
            Assert.False(IO.File.Exists(IO.Path.Combine(dir, "a", "input.txt")))
            Assert.False(IO.File.Exists(IO.Path.Combine(dir, "a", "test_7b.OUT")))
        Next
    End Sub

    <Fact>
    Sub ModeSwitchesClearGreyAndLockTheAnswerBox()
        Dim f As Form1 = NewForm()
        f.POWER_TextBox.Text = "0.8"
        ' Choosing the power problem empties the target power box, locks it and greys it.
        f.RBPowerCal.Checked = True
        Assert.Equal("", f.POWER_TextBox.Text)
        Assert.True(f.POWER_TextBox.ReadOnly)
        Assert.Equal(Color.FromKnownColor(KnownColor.ControlDark), f.POWER_TextBox.BackColor)
        f.GivenSampleSize_TextBox.Text = "300"
        f.SSCAL_RB.Checked = True
        Assert.False(f.POWER_TextBox.ReadOnly)
        Assert.Equal("", f.GivenSampleSize_TextBox.Text)
        Assert.True(f.GivenSampleSize_TextBox.ReadOnly)
        Assert.Equal(Color.FromKnownColor(KnownColor.ControlDark), f.GivenSampleSize_TextBox.BackColor)
        f.SIMYES_RadioButton.Checked = True
        f.NREP_TexTBox.Text = "1000"
        f.SIMNO_RadioButton.Checked = True
        Assert.Equal("", f.NREP_TexTBox.Text)
        Assert.True(f.NREP_TexTBox.ReadOnly)
        Assert.Equal(Color.FromKnownColor(KnownColor.ControlDark), f.NREP_TexTBox.BackColor)
    End Sub

    <Fact>
    Sub CheckingAnItemUnchecksTheOtherInItsList()
        Dim f As Form1 = NewForm()
        ' One interim makes both spending lists take a pick.
        f.NLOOK_TextBox.Text = "1"
        For Each list In {f.COPLA_CheckedList, f.alphaFUNC1_CheckedList, f.alphaFUNC2_CheckedList}
            Pick(list, 0)
            Pick(list, 1)
            Assert.False(list.GetItemChecked(0))
            Assert.True(list.GetItemChecked(1))
        Next
    End Sub
End Class
