' Compute through the built engine stand-in in a/ of a fresh working folder.
Public Class EngineTests
    Private dir As String = WorkDir()

    Private Function InputLine(n As Integer) As String()
        Return Tokens(IO.File.ReadAllLines(IO.Path.Combine(dir, "a", "input.txt"))(n))
    End Function

    ' Runs Compute, checks that one finish message came, and that the Answer boxes hold what the
    ' engine wrote; returns the engine's fields.
    Private Function ComputeAndCheckAnswers(f As Form1) As String()
        Assert.Equal({""}, Compute(f))
        Dim out() As String = IO.File.ReadAllLines(IO.Path.Combine(dir, "a", "test_7b.OUT"))(1).Split(","c)
        Assert.Equal(out(21), f.NSSTextBox.Text)
        Assert.Equal(out(22), f.JntpoweTextBox.Text)
        Assert.Equal(out(23), f.MaxEventEP1.Text)
        Assert.Equal(out(24), f.MaxEventEP2.Text)
        Assert.Equal(out(25), f.AverageEventEP1.Text)
        Assert.Equal(out(26), f.AverageEventEP2.Text)
        Return out
    End Function

    ' A form set for the power of 300 subjects, Clayton copula, endpoints not composed.
    Private Function PowerOf300() As Form1
        Dim f As Form1 = NewForm()
        f.RBPowerCal.Checked = True
        f.GivenSampleSize_TextBox.Text = "300"
        Pick(f.COPLA_CheckedList, 0)
        f.COMPSIT1_RadioButton.Checked = True
        Return f
    End Function

    <Fact>
    Sub JointPowerForAGivenSampleSize()
        Dim f As Form1 = PowerOf300()
        ComputeAndCheckAnswers(f)
        Assert.Equal({"0", "1", "0", "300"}, InputLine(0))
        ' NREP CMRKS COPLA WT COMPSIT NCEN ... TA TF ... NLOOK DF FUNC1 FUNC2 and the final time
        Dim v() As String = InputLine(2)
        Assert.Equal({"0", "3", "1", "1", "1", "300"}, v.Take(6))
        Assert.Equal({"0.0001", "36"}, v.Skip(12).Take(2))
        Assert.Equal({"1", "3", "1", "1", "36"}, v.Skip(22))
        Assert.Equal("300", f.NSSTextBox.Text)
        Assert.Equal("", f.EPTextbox.Text)
    End Sub

    <Fact>
    Sub NeededSampleSizeForATargetPower()
        Dim f As Form1 = PowerOf300()
        f.SSCAL_RB.Checked = True
        f.POWER_TextBox.Text = "0.8"
        Pick(f.COPLA_CheckedList, 1)
        f.COMPSIT2_RadioButton.Checked = True
        ComputeAndCheckAnswers(f)
        Assert.Equal({"0", "2", "0.8", "0"}, InputLine(0))
        Assert.Equal({"2", "1", "2", "0"}, InputLine(2).Skip(2).Take(4))
        Assert.True(Val(f.NSSTextBox.Text) > 0)
        Assert.True(Val(f.JntpoweTextBox.Text) >= 0.8)
    End Sub

    <Fact>
    Sub EmpiricalPowerOnlyWithSimulations()
        Dim f As Form1 = PowerOf300()
        f.SIMYES_RadioButton.Checked = True
        f.NREP_TexTBox.Text = "2000"
        Dim out() As String = ComputeAndCheckAnswers(f)
        Assert.Equal("1", InputLine(0)(0))
        Assert.Equal("2000", InputLine(2)(0))
        Assert.NotEqual("", f.EPTextbox.Text)
        Assert.Equal(out(27), f.EPTextbox.Text)
        f.SIMNO_RadioButton.Checked = True
        ComputeAndCheckAnswers(f)
        Assert.Equal("0", InputLine(0)(0))
        Assert.Equal("", f.EPTextbox.Text)
    End Sub

    <Fact>
    Sub InterimTimesAndSpendingCodesReachTheEngine()
        Dim f As Form1 = PowerOf300()
        f.NLOOK_TextBox.Text = "2"
        f.ANALTIME_TextBox.Text = "12" & vbCrLf & "24" & vbCrLf & f.Label22.Text
        Pick(f.alphaFUNC1_CheckedList, 0)
        Pick(f.alphaFUNC2_CheckedList, 1)
        ComputeAndCheckAnswers(f)
        ' NLOOK (with the final analysis), DF, FUNC1 (Pocock 2), FUNC2 (O'Brien-Fleming 1), times
        Assert.Equal({"3", "3", "2", "1", "12", "24", "36"}, InputLine(2).Skip(22))
    End Sub
End Class
