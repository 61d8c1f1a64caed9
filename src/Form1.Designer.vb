<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DHR1_TextBox = New System.Windows.Forms.TextBox()
        Me.DHR2_TextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SIMYES_RadioButton = New System.Windows.Forms.RadioButton()
        Me.SIMNO_RadioButton = New System.Windows.Forms.RadioButton()
        Me.NREP_TexTBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CORREL_TextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.COMPSIT1_RadioButton = New System.Windows.Forms.RadioButton()
        Me.COMPSIT2_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TA_TextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TF_TextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SC1A_TextBox = New System.Windows.Forms.TextBox()
        Me.SC2A_TextBox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NLOOK_TextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.alphaFUNC1_CheckedList = New System.Windows.Forms.CheckedListBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.alphaFUNC2_CheckedList = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ANALTIME_TextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.COPLA_CheckedList = New System.Windows.Forms.CheckedListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Autonumberging = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TYPE1EP2_TextBox = New System.Windows.Forms.TextBox()
        Me.TYPE1EP1_TextBox = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.POWER_TextBox = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GivenSampleSize_TextBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.SSCAL_RB = New System.Windows.Forms.RadioButton()
        Me.RBPowerCal = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.AverageEventEP2 = New System.Windows.Forms.TextBox()
        Me.AverageEventEP1 = New System.Windows.Forms.TextBox()
        Me.MaxEventEP2 = New System.Windows.Forms.TextBox()
        Me.MaxEventEP1 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.JntpoweTextBox = New System.Windows.Forms.TextBox()
        Me.NSSTextBox = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.EPTextbox = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'DHR1_TextBox
        '
        Me.DHR1_TextBox.Location = New System.Drawing.Point(179, 18)
        Me.DHR1_TextBox.Name = "DHR1_TextBox"
        Me.DHR1_TextBox.Size = New System.Drawing.Size(57, 19)
        Me.DHR1_TextBox.TabIndex = 0
        Me.DHR1_TextBox.Text = "1.5"
        '
        'DHR2_TextBox
        '
        Me.DHR2_TextBox.Location = New System.Drawing.Point(179, 39)
        Me.DHR2_TextBox.Name = "DHR2_TextBox"
        Me.DHR2_TextBox.Size = New System.Drawing.Size(57, 19)
        Me.DHR2_TextBox.TabIndex = 1
        Me.DHR2_TextBox.Text = "1.5"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(280, 503)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 63)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Compute"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SIMYES_RadioButton
        '
        Me.SIMYES_RadioButton.AutoSize = True
        Me.SIMYES_RadioButton.Location = New System.Drawing.Point(58, 20)
        Me.SIMYES_RadioButton.Name = "SIMYES_RadioButton"
        Me.SIMYES_RadioButton.Size = New System.Drawing.Size(42, 16)
        Me.SIMYES_RadioButton.TabIndex = 12
        Me.SIMYES_RadioButton.TabStop = True
        Me.SIMYES_RadioButton.Text = "Yes"
        Me.SIMYES_RadioButton.UseVisualStyleBackColor = True
        '
        'SIMNO_RadioButton
        '
        Me.SIMNO_RadioButton.AutoSize = True
        Me.SIMNO_RadioButton.Location = New System.Drawing.Point(15, 20)
        Me.SIMNO_RadioButton.Name = "SIMNO_RadioButton"
        Me.SIMNO_RadioButton.Size = New System.Drawing.Size(37, 16)
        Me.SIMNO_RadioButton.TabIndex = 13
        Me.SIMNO_RadioButton.TabStop = True
        Me.SIMNO_RadioButton.Text = "No"
        Me.SIMNO_RadioButton.UseVisualStyleBackColor = True
        '
        'NREP_TexTBox
        '
        Me.NREP_TexTBox.Location = New System.Drawing.Point(106, 37)
        Me.NREP_TexTBox.Name = "NREP_TexTBox"
        Me.NREP_TexTBox.Size = New System.Drawing.Size(84, 19)
        Me.NREP_TexTBox.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(102, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 12)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Number of Simulation"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "for Endpoint 2 (EP2)="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(63, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 12)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "for Endpoint 1 (EP1)="
        '
        'CORREL_TextBox
        '
        Me.CORREL_TextBox.Location = New System.Drawing.Point(179, 17)
        Me.CORREL_TextBox.Name = "CORREL_TextBox"
        Me.CORREL_TextBox.Size = New System.Drawing.Size(57, 19)
        Me.CORREL_TextBox.TabIndex = 24
        Me.CORREL_TextBox.Text = "0.6"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 12)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Competing risk situation : Non-Competing"
        '
        'COMPSIT1_RadioButton
        '
        Me.COMPSIT1_RadioButton.AutoSize = True
        Me.COMPSIT1_RadioButton.Location = New System.Drawing.Point(147, 15)
        Me.COMPSIT1_RadioButton.Name = "COMPSIT1_RadioButton"
        Me.COMPSIT1_RadioButton.Size = New System.Drawing.Size(37, 16)
        Me.COMPSIT1_RadioButton.TabIndex = 29
        Me.COMPSIT1_RadioButton.TabStop = True
        Me.COMPSIT1_RadioButton.Text = "No"
        Me.COMPSIT1_RadioButton.UseVisualStyleBackColor = True
        '
        'COMPSIT2_RadioButton
        '
        Me.COMPSIT2_RadioButton.AutoSize = True
        Me.COMPSIT2_RadioButton.Location = New System.Drawing.Point(199, 15)
        Me.COMPSIT2_RadioButton.Name = "COMPSIT2_RadioButton"
        Me.COMPSIT2_RadioButton.Size = New System.Drawing.Size(42, 16)
        Me.COMPSIT2_RadioButton.TabIndex = 28
        Me.COMPSIT2_RadioButton.TabStop = True
        Me.COMPSIT2_RadioButton.Text = "Yes"
        Me.COMPSIT2_RadioButton.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(83, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 12)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Correlation coef.="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(373, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 12)
        Me.Label10.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(85, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 12)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Accrual period (TA)="
        '
        'TA_TextBox
        '
        Me.TA_TextBox.Location = New System.Drawing.Point(200, 16)
        Me.TA_TextBox.Name = "TA_TextBox"
        Me.TA_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.TA_TextBox.TabIndex = 36
        Me.TA_TextBox.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(76, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 12)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Follow-up period (TF)="
        '
        'TF_TextBox
        '
        Me.TF_TextBox.Location = New System.Drawing.Point(200, 38)
        Me.TF_TextBox.Name = "TF_TextBox"
        Me.TF_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.TF_TextBox.TabIndex = 38
        Me.TF_TextBox.Text = "36"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(85, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 12)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "for Endpoint 1 (EP1)="
        '
        'SC1A_TextBox
        '
        Me.SC1A_TextBox.Location = New System.Drawing.Point(200, 15)
        Me.SC1A_TextBox.Name = "SC1A_TextBox"
        Me.SC1A_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.SC1A_TextBox.TabIndex = 41
        Me.SC1A_TextBox.Text = "0.1"
        '
        'SC2A_TextBox
        '
        Me.SC2A_TextBox.Location = New System.Drawing.Point(200, 39)
        Me.SC2A_TextBox.Name = "SC2A_TextBox"
        Me.SC2A_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.SC2A_TextBox.TabIndex = 42
        Me.SC2A_TextBox.Text = "0.3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(84, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 12)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "for Endpoint 2 (EP2)="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 12)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Control group-sample rate (Cont./Total-sample)"
        '
        'A1_TextBox
        '
        Me.A1_TextBox.Location = New System.Drawing.Point(191, 27)
        Me.A1_TextBox.Name = "A1_TextBox"
        Me.A1_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.A1_TextBox.TabIndex = 45
        Me.A1_TextBox.Text = "0.5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(102, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 12)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Needed Sample Size="
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(33, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(182, 12)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "(asymptotic formula) Joint Power="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(132, 12)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Number of Interim Anal.="
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(79, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(159, 12)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "Final analysis time (TA+TF) ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(245, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "36"
        '
        'NLOOK_TextBox
        '
        Me.NLOOK_TextBox.Location = New System.Drawing.Point(150, 14)
        Me.NLOOK_TextBox.Name = "NLOOK_TextBox"
        Me.NLOOK_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.NLOOK_TextBox.TabIndex = 52
        Me.NLOOK_TextBox.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(212, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 12)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "(e.g. 0,1,2; integer) "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 142)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(129, 12)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Alpha Spending function"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(75, 159)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(115, 12)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "for Endpoint 1 (EP1)="
        '
        'alphaFUNC1_CheckedList
        '
        Me.alphaFUNC1_CheckedList.CheckOnClick = True
        Me.alphaFUNC1_CheckedList.FormattingEnabled = True
        Me.alphaFUNC1_CheckedList.Items.AddRange(New Object() {"Pocock", "O'Brien-Fleming"})
        Me.alphaFUNC1_CheckedList.Location = New System.Drawing.Point(193, 149)
        Me.alphaFUNC1_CheckedList.Name = "alphaFUNC1_CheckedList"
        Me.alphaFUNC1_CheckedList.Size = New System.Drawing.Size(115, 32)
        Me.alphaFUNC1_CheckedList.TabIndex = 56
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(76, 197)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 12)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "for Endpoint 2 (EP2)="
        '
        'alphaFUNC2_CheckedList
        '
        Me.alphaFUNC2_CheckedList.CheckOnClick = True
        Me.alphaFUNC2_CheckedList.FormattingEnabled = True
        Me.alphaFUNC2_CheckedList.Items.AddRange(New Object() {"Pocock", "O'Brien-Fleming"})
        Me.alphaFUNC2_CheckedList.Location = New System.Drawing.Point(193, 187)
        Me.alphaFUNC2_CheckedList.Name = "alphaFUNC2_CheckedList"
        Me.alphaFUNC2_CheckedList.Size = New System.Drawing.Size(115, 32)
        Me.alphaFUNC2_CheckedList.TabIndex = 58
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.COMPSIT1_RadioButton)
        Me.GroupBox1.Controls.Add(Me.COMPSIT2_RadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 261)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(314, 35)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Composing of two Endpoints or not?"
        '
        'ANALTIME_TextBox
        '
        Me.ANALTIME_TextBox.Location = New System.Drawing.Point(127, 51)
        Me.ANALTIME_TextBox.Multiline = True
        Me.ANALTIME_TextBox.Name = "ANALTIME_TextBox"
        Me.ANALTIME_TextBox.Size = New System.Drawing.Size(51, 82)
        Me.ANALTIME_TextBox.TabIndex = 62
        Me.ANALTIME_TextBox.Text = "36"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(163, 30)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 12)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "a1="
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(255, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 12)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "(e.g. 0.5) "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(241, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 12)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "(0.0-0.99) "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(241, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 12)
        Me.Label31.TabIndex = 66
        Me.Label31.Text = "(e.g. 1.5) "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(241, 44)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 12)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "(e.g. 1.5) "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(264, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 12)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "(e.g. 0) "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(264, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 12)
        Me.Label33.TabIndex = 69
        Me.Label33.Text = "(e.g. 36) "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(264, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(49, 12)
        Me.Label34.TabIndex = 70
        Me.Label34.Text = "(0-0.99) "
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(264, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 12)
        Me.Label35.TabIndex = 71
        Me.Label35.Text = "(0-0.99) "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.TA_TextBox)
        Me.GroupBox2.Controls.Add(Me.TF_TextBox)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Location = New System.Drawing.Point(342, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 79)
        Me.GroupBox2.TabIndex = 72
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Observation Scheme for Trial"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.DHR1_TextBox)
        Me.GroupBox3.Controls.Add(Me.DHR2_TextBox)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 52)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(314, 66)
        Me.GroupBox3.TabIndex = 73
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Inverse of Hazard Ratio of Test group to Control group"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.COPLA_CheckedList)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.CORREL_TextBox)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 126)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(314, 86)
        Me.GroupBox4.TabIndex = 74
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Correlation between two Endpoints"
        '
        'COPLA_CheckedList
        '
        Me.COPLA_CheckedList.CheckOnClick = True
        Me.COPLA_CheckedList.FormattingEnabled = True
        Me.COPLA_CheckedList.Items.AddRange(New Object() {"Clayton Copula", "Gumbel Copula"})
        Me.COPLA_CheckedList.Location = New System.Drawing.Point(179, 45)
        Me.COPLA_CheckedList.Name = "COPLA_CheckedList"
        Me.COPLA_CheckedList.Size = New System.Drawing.Size(102, 32)
        Me.COPLA_CheckedList.TabIndex = 88
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 12)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Bivariate structure="
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.SC1A_TextBox)
        Me.GroupBox5.Controls.Add(Me.SC2A_TextBox)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Location = New System.Drawing.Point(342, 91)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(327, 66)
        Me.GroupBox5.TabIndex = 75
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Expected (TA+TF)-time Survival Rate in Control group"
        '
        'Autonumberging
        '
        Me.Autonumberging.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Autonumberging.Location = New System.Drawing.Point(185, 50)
        Me.Autonumberging.Multiline = True
        Me.Autonumberging.Name = "Autonumberging"
        Me.Autonumberging.ReadOnly = True
        Me.Autonumberging.Size = New System.Drawing.Size(65, 84)
        Me.Autonumberging.TabIndex = 76
        Me.Autonumberging.Text = "final Anal."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 12)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Analysis time point="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(193, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 12)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "Anal.list"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(261, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 12)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "Info.fract."
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox14.Location = New System.Drawing.Point(260, 49)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(58, 84)
        Me.TextBox14.TabIndex = 82
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.TextBox14)
        Me.GroupBox6.Controls.Add(Me.NLOOK_TextBox)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.ANALTIME_TextBox)
        Me.GroupBox6.Controls.Add(Me.Autonumberging)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.alphaFUNC2_CheckedList)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.alphaFUNC1_CheckedList)
        Me.GroupBox6.Location = New System.Drawing.Point(343, 165)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(326, 227)
        Me.GroupBox6.TabIndex = 83
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Interium Analysis Design"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.TYPE1EP2_TextBox)
        Me.GroupBox7.Controls.Add(Me.TYPE1EP1_TextBox)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 307)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(314, 68)
        Me.GroupBox7.TabIndex = 84
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Marginal Type I error rates (for one-sided test)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(241, 45)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(63, 12)
        Me.Label38.TabIndex = 87
        Me.Label38.Text = "(e.g. 0.025) "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(241, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 12)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "(e.g. 0.025) "
        '
        'TYPE1EP2_TextBox
        '
        Me.TYPE1EP2_TextBox.Location = New System.Drawing.Point(177, 40)
        Me.TYPE1EP2_TextBox.Name = "TYPE1EP2_TextBox"
        Me.TYPE1EP2_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.TYPE1EP2_TextBox.TabIndex = 86
        Me.TYPE1EP2_TextBox.Text = "0.025"
        '
        'TYPE1EP1_TextBox
        '
        Me.TYPE1EP1_TextBox.Location = New System.Drawing.Point(179, 15)
        Me.TYPE1EP1_TextBox.Name = "TYPE1EP1_TextBox"
        Me.TYPE1EP1_TextBox.Size = New System.Drawing.Size(58, 19)
        Me.TYPE1EP1_TextBox.TabIndex = 85
        Me.TYPE1EP1_TextBox.Text = "0.025"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(62, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(115, 12)
        Me.Label36.TabIndex = 83
        Me.Label36.Text = "for Endpoint 2 (EP2)="
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(62, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 12)
        Me.Label27.TabIndex = 83
        Me.Label27.Text = "for Endpoint 1 (EP1)="
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.POWER_TextBox)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.GivenSampleSize_TextBox)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.SSCAL_RB)
        Me.GroupBox8.Controls.Add(Me.RBPowerCal)
        Me.GroupBox8.Location = New System.Drawing.Point(14, 396)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(328, 100)
        Me.GroupBox8.TabIndex = 85
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Statistical Problem"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(247, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(67, 12)
        Me.Label43.TabIndex = 89
        Me.Label43.Text = "(e.g. 0.8,0.9) "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(247, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 12)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "(e.g. 100,300) "
        '
        'POWER_TextBox
        '
        Me.POWER_TextBox.Location = New System.Drawing.Point(181, 71)
        Me.POWER_TextBox.Name = "POWER_TextBox"
        Me.POWER_TextBox.Size = New System.Drawing.Size(60, 19)
        Me.POWER_TextBox.TabIndex = 88
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(39, 74)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(141, 12)
        Me.Label40.TabIndex = 87
        Me.Label40.Text = "under Target Joint Power="
        '
        'GivenSampleSize_TextBox
        '
        Me.GivenSampleSize_TextBox.Location = New System.Drawing.Point(181, 32)
        Me.GivenSampleSize_TextBox.Name = "GivenSampleSize_TextBox"
        Me.GivenSampleSize_TextBox.Size = New System.Drawing.Size(60, 19)
        Me.GivenSampleSize_TextBox.TabIndex = 86
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(44, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 12)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "under given Sample Size="
        '
        'SSCAL_RB
        '
        Me.SSCAL_RB.AutoSize = True
        Me.SSCAL_RB.Location = New System.Drawing.Point(13, 55)
        Me.SSCAL_RB.Name = "SSCAL_RB"
        Me.SSCAL_RB.Size = New System.Drawing.Size(145, 16)
        Me.SSCAL_RB.TabIndex = 2
        Me.SSCAL_RB.TabStop = True
        Me.SSCAL_RB.Text = "Sample size Calculation"
        Me.SSCAL_RB.UseVisualStyleBackColor = True
        '
        'RBPowerCal
        '
        Me.RBPowerCal.AutoSize = True
        Me.RBPowerCal.Location = New System.Drawing.Point(13, 18)
        Me.RBPowerCal.Name = "RBPowerCal"
        Me.RBPowerCal.Size = New System.Drawing.Size(115, 16)
        Me.RBPowerCal.TabIndex = 1
        Me.RBPowerCal.TabStop = True
        Me.RBPowerCal.Text = "Power Calculation"
        Me.RBPowerCal.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.AverageEventEP2)
        Me.GroupBox9.Controls.Add(Me.AverageEventEP1)
        Me.GroupBox9.Controls.Add(Me.MaxEventEP2)
        Me.GroupBox9.Controls.Add(Me.MaxEventEP1)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.JntpoweTextBox)
        Me.GroupBox9.Controls.Add(Me.NSSTextBox)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.EPTextbox)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Red
        Me.GroupBox9.Location = New System.Drawing.Point(379, 398)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(290, 175)
        Me.GroupBox9.TabIndex = 86
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Answer"
        '
        'AverageEventEP2
        '
        Me.AverageEventEP2.BackColor = System.Drawing.SystemColors.Window
        Me.AverageEventEP2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AverageEventEP2.Location = New System.Drawing.Point(220, 146)
        Me.AverageEventEP2.Name = "AverageEventEP2"
        Me.AverageEventEP2.ReadOnly = True
        Me.AverageEventEP2.Size = New System.Drawing.Size(57, 20)
        Me.AverageEventEP2.TabIndex = 98
        '
        'AverageEventEP1
        '
        Me.AverageEventEP1.BackColor = System.Drawing.SystemColors.Window
        Me.AverageEventEP1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AverageEventEP1.Location = New System.Drawing.Point(220, 101)
        Me.AverageEventEP1.Name = "AverageEventEP1"
        Me.AverageEventEP1.ReadOnly = True
        Me.AverageEventEP1.Size = New System.Drawing.Size(56, 20)
        Me.AverageEventEP1.TabIndex = 97
        '
        'MaxEventEP2
        '
        Me.MaxEventEP2.BackColor = System.Drawing.SystemColors.Window
        Me.MaxEventEP2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaxEventEP2.Location = New System.Drawing.Point(220, 124)
        Me.MaxEventEP2.Multiline = True
        Me.MaxEventEP2.Name = "MaxEventEP2"
        Me.MaxEventEP2.ReadOnly = True
        Me.MaxEventEP2.Size = New System.Drawing.Size(57, 19)
        Me.MaxEventEP2.TabIndex = 96
        '
        'MaxEventEP1
        '
        Me.MaxEventEP1.BackColor = System.Drawing.SystemColors.Window
        Me.MaxEventEP1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaxEventEP1.Location = New System.Drawing.Point(220, 80)
        Me.MaxEventEP1.Multiline = True
        Me.MaxEventEP1.Name = "MaxEventEP1"
        Me.MaxEventEP1.ReadOnly = True
        Me.MaxEventEP1.Size = New System.Drawing.Size(57, 19)
        Me.MaxEventEP1.TabIndex = 72
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(24, 150)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(193, 12)
        Me.Label47.TabIndex = 95
        Me.Label47.Text = "Expected number of events for EP2="
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(25, 105)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(193, 12)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "Expected number of events for EP1="
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(24, 129)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(194, 12)
        Me.Label45.TabIndex = 93
        Me.Label45.Text = "Maximum number of events for EP2="
        '
        'JntpoweTextBox
        '
        Me.JntpoweTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.JntpoweTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JntpoweTextBox.Location = New System.Drawing.Point(219, 16)
        Me.JntpoweTextBox.Multiline = True
        Me.JntpoweTextBox.Name = "JntpoweTextBox"
        Me.JntpoweTextBox.ReadOnly = True
        Me.JntpoweTextBox.Size = New System.Drawing.Size(57, 18)
        Me.JntpoweTextBox.TabIndex = 89
        '
        'NSSTextBox
        '
        Me.NSSTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.NSSTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NSSTextBox.Location = New System.Drawing.Point(219, 58)
        Me.NSSTextBox.Multiline = True
        Me.NSSTextBox.Name = "NSSTextBox"
        Me.NSSTextBox.ReadOnly = True
        Me.NSSTextBox.Size = New System.Drawing.Size(57, 18)
        Me.NSSTextBox.TabIndex = 91
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(23, 84)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(194, 12)
        Me.Label44.TabIndex = 92
        Me.Label44.Text = "Maximum number of events for EP1="
        '
        'EPTextbox
        '
        Me.EPTextbox.BackColor = System.Drawing.SystemColors.Window
        Me.EPTextbox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EPTextbox.Location = New System.Drawing.Point(219, 37)
        Me.EPTextbox.Multiline = True
        Me.EPTextbox.Name = "EPTextbox"
        Me.EPTextbox.ReadOnly = True
        Me.EPTextbox.Size = New System.Drawing.Size(57, 18)
        Me.EPTextbox.TabIndex = 90
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(31, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(184, 12)
        Me.Label41.TabIndex = 78
        Me.Label41.Text = "(simulated) Empirical Joint Power="
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.SIMYES_RadioButton)
        Me.GroupBox10.Controls.Add(Me.SIMNO_RadioButton)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.NREP_TexTBox)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 502)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(260, 71)
        Me.GroupBox10.TabIndex = 87
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Empirical Power Calculate?"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(193, 41)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 12)
        Me.Label42.TabIndex = 88
        Me.Label42.Text = "(e.g.50000) "
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 586)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.A1_TextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Needed Sample Sizes for Group-sequential Bivariate Weighted Logrank-Test"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DHR1_TextBox As TextBox
    Friend WithEvents DHR2_TextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents SIMYES_RadioButton As RadioButton
    Friend WithEvents SIMNO_RadioButton As RadioButton
    Friend WithEvents NREP_TexTBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents CORREL_TextBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents COMPSIT1_RadioButton As RadioButton
    Friend WithEvents COMPSIT2_RadioButton As RadioButton
    Friend WithEvents Label13 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TA_TextBox As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TF_TextBox As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents SC1A_TextBox As TextBox
    Friend WithEvents SC2A_TextBox As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents A1_TextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents NLOOK_TextBox As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents alphaFUNC1_CheckedList As CheckedListBox
    Friend WithEvents Label26 As Label
    Friend WithEvents alphaFUNC2_CheckedList As CheckedListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ANALTIME_TextBox As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Autonumberging As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents TYPE1EP2_TextBox As TextBox
    Friend WithEvents TYPE1EP1_TextBox As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents POWER_TextBox As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents GivenSampleSize_TextBox As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents SSCAL_RB As RadioButton
    Friend WithEvents RBPowerCal As RadioButton
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label41 As Label
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents NSSTextBox As TextBox
    Friend WithEvents EPTextbox As TextBox
    Friend WithEvents JntpoweTextBox As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents MaxEventEP2 As TextBox
    Friend WithEvents MaxEventEP1 As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents AverageEventEP2 As TextBox
    Friend WithEvents AverageEventEP1 As TextBox
    Friend WithEvents COPLA_CheckedList As CheckedListBox
End Class
