Namespace Math
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tabGeneralProg = New System.Windows.Forms.TabControl()
        Me.tabQuad = New System.Windows.Forms.TabPage()
        Me.lblQuad6 = New System.Windows.Forms.Label()
        Me.lblQuad3 = New System.Windows.Forms.Label()
        Me.lblQuad4 = New System.Windows.Forms.Label()
        Me.lblQuad1 = New System.Windows.Forms.Label()
        Me.lblQuad5 = New System.Windows.Forms.Label()
        Me.lblQuad2 = New System.Windows.Forms.Label()
        Me.lblQuadX2 = New System.Windows.Forms.Label()
        Me.lblQuadX1 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.picQuad6 = New System.Windows.Forms.PictureBox()
        Me.picQuad5 = New System.Windows.Forms.PictureBox()
        Me.picQuad2 = New System.Windows.Forms.PictureBox()
        Me.picQuad4 = New System.Windows.Forms.PictureBox()
        Me.picQuad3 = New System.Windows.Forms.PictureBox()
        Me.picQuad1 = New System.Windows.Forms.PictureBox()
        Me.grpQuadResults = New System.Windows.Forms.GroupBox()
        Me.lblQuadKodkod = New System.Windows.Forms.Label()
        Me.lblQuadStrKodkod = New System.Windows.Forms.Label()
        Me.lblQuadMinMax = New System.Windows.Forms.Label()
        Me.lblQuadStrMinMax = New System.Windows.Forms.Label()
        Me.lblQuadTrinom = New System.Windows.Forms.Label()
        Me.lblQuadStrTrinom = New System.Windows.Forms.Label()
        Me.lblStrX1 = New System.Windows.Forms.Label()
        Me.lblStrX2 = New System.Windows.Forms.Label()
        Me.lblX1 = New System.Windows.Forms.Label()
        Me.lblX2 = New System.Windows.Forms.Label()
        Me.lblExpHe = New System.Windows.Forms.Label()
        Me.lblExpEn = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.tabLinear = New System.Windows.Forms.TabPage()
        Me.lblMatExp = New System.Windows.Forms.Label()
        Me.lblMatEq3 = New System.Windows.Forms.Label()
        Me.lblMatEq2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblMatEq1 = New System.Windows.Forms.Label()
        Me.btnMatClac = New System.Windows.Forms.Button()
        Me.btnMatDel = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.radMat3 = New System.Windows.Forms.RadioButton()
        Me.radMat2 = New System.Windows.Forms.RadioButton()
        Me.picMatEq2 = New System.Windows.Forms.PictureBox()
        Me.lblMatOut1 = New System.Windows.Forms.Label()
        Me.picMatEq3 = New System.Windows.Forms.PictureBox()
        Me.lblMatOut2 = New System.Windows.Forms.Label()
        Me.lblMatOut3 = New System.Windows.Forms.Label()
        Me.tabProg = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.radCalcAN = New System.Windows.Forms.RadioButton()
        Me.radCalcN = New System.Windows.Forms.RadioButton()
        Me.radCalcDQ = New System.Windows.Forms.RadioButton()
        Me.radCalcA1 = New System.Windows.Forms.RadioButton()
        Me.brnDelProg = New System.Windows.Forms.Button()
        Me.btnCalcProg = New System.Windows.Forms.Button()
        Me.lblProgExpHe = New System.Windows.Forms.Label()
        Me.grpVars = New System.Windows.Forms.GroupBox()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.txtAN = New System.Windows.Forms.TextBox()
        Me.txtDQ = New System.Windows.Forms.TextBox()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.lblN = New System.Windows.Forms.Label()
        Me.lblAN = New System.Windows.Forms.Label()
        Me.lblDQ = New System.Windows.Forms.Label()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.grpType = New System.Windows.Forms.GroupBox()
        Me.radEndless = New System.Windows.Forms.RadioButton()
        Me.radGeo = New System.Windows.Forms.RadioButton()
        Me.radAri = New System.Windows.Forms.RadioButton()
        Me.grpProResults = New System.Windows.Forms.GroupBox()
        Me.lblOutSN = New System.Windows.Forms.Label()
        Me.lblStrOutA1 = New System.Windows.Forms.Label()
        Me.lblStrOutSN = New System.Windows.Forms.Label()
        Me.lblStrOutDQ = New System.Windows.Forms.Label()
        Me.lblOutAN = New System.Windows.Forms.Label()
        Me.lblOutA1 = New System.Windows.Forms.Label()
        Me.lblOutN = New System.Windows.Forms.Label()
        Me.lblStrOutN = New System.Windows.Forms.Label()
        Me.lblStrOutAN = New System.Windows.Forms.Label()
        Me.lblOutDQ = New System.Windows.Forms.Label()
        Me.tabGenProg = New System.Windows.Forms.TabPage()
        Me.lblNesExp = New System.Windows.Forms.Label()
        Me.btnNesDel = New System.Windows.Forms.Button()
        Me.txtNesOut = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnNesCalc = New System.Windows.Forms.Button()
        Me.txtNesA1N = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtNesA1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtNesN2 = New System.Windows.Forms.TextBox()
        Me.txtNesX = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtNesN = New System.Windows.Forms.TextBox()
        Me.tabCircle = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lblCirError = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtCirRad1 = New System.Windows.Forms.TextBox()
        Me.txtCirRad = New System.Windows.Forms.TextBox()
        Me.txtCirAngle = New System.Windows.Forms.TextBox()
        Me.lblCirRad1 = New System.Windows.Forms.Label()
        Me.lblCirRad = New System.Windows.Forms.Label()
        Me.lblCirAlpha = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblExpCircleHe = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblExpCircleEn = New System.Windows.Forms.Label()
        Me.btnDelCircle = New System.Windows.Forms.Button()
        Me.lblCir = New System.Windows.Forms.Label()
        Me.lblCirOutRing = New System.Windows.Forms.Label()
        Me.lblCirStrRing = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCirOutAngle = New System.Windows.Forms.Label()
        Me.lblCirOutSector = New System.Windows.Forms.Label()
        Me.Label2lblCirStrAngle = New System.Windows.Forms.Label()
        Me.lblStrCir = New System.Windows.Forms.Label()
        Me.lblCirStrSector = New System.Windows.Forms.Label()
        Me.lblDia = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCirOutArc = New System.Windows.Forms.Label()
        Me.lblStrDia = New System.Windows.Forms.Label()
        Me.lblCirStrArc = New System.Windows.Forms.Label()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblStrArea = New System.Windows.Forms.Label()
        Me.lblRad = New System.Windows.Forms.Label()
        Me.lblStrRad = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radDia = New System.Windows.Forms.RadioButton()
        Me.radArea = New System.Windows.Forms.RadioButton()
        Me.radCir = New System.Windows.Forms.RadioButton()
        Me.radRadius = New System.Windows.Forms.RadioButton()
        Me.txtVar = New System.Windows.Forms.TextBox()
        Me.tabUnEquation = New System.Windows.Forms.TabPage()
        Me.lblUnEqExp = New System.Windows.Forms.Label()
        Me.btnUnEqDel = New System.Windows.Forms.Button()
        Me.lblUnEqOut = New System.Windows.Forms.Label()
        Me.lblUnEqPL10 = New System.Windows.Forms.Label()
        Me.lblUnEqPL9 = New System.Windows.Forms.Label()
        Me.lblUnEqPL8 = New System.Windows.Forms.Label()
        Me.lblUnEqPL7 = New System.Windows.Forms.Label()
        Me.lblUnEqPL6 = New System.Windows.Forms.Label()
        Me.lblUnEqPL5 = New System.Windows.Forms.Label()
        Me.lblUnEqPL4 = New System.Windows.Forms.Label()
        Me.lblUnEqPL3 = New System.Windows.Forms.Label()
        Me.lblUnEqPL2 = New System.Windows.Forms.Label()
        Me.lblUnEqPL1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.radUnEqBig = New System.Windows.Forms.RadioButton()
        Me.radUnEqSmall = New System.Windows.Forms.RadioButton()
        Me.btnUnEqCalc = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lblNull4 = New System.Windows.Forms.Label()
        Me.lblNull3 = New System.Windows.Forms.Label()
        Me.lblNull2 = New System.Windows.Forms.Label()
        Me.lblNull1 = New System.Windows.Forms.Label()
        Me.txtNull4 = New System.Windows.Forms.TextBox()
        Me.txtNull3 = New System.Windows.Forms.TextBox()
        Me.txtNull2 = New System.Windows.Forms.TextBox()
        Me.txtNull1 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.radUnEq4 = New System.Windows.Forms.RadioButton()
        Me.radUnEq3 = New System.Windows.Forms.RadioButton()
        Me.tabStat = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblStatStrOutN = New System.Windows.Forms.Label()
        Me.lblStatStrOutP = New System.Windows.Forms.Label()
        Me.lblStatOutP = New System.Windows.Forms.Label()
        Me.btnStatBerCalc = New System.Windows.Forms.Button()
        Me.lblStatBerK = New System.Windows.Forms.Label()
        Me.lblStatBerN = New System.Windows.Forms.Label()
        Me.lblStatP = New System.Windows.Forms.Label()
        Me.txtStatBerK = New System.Windows.Forms.TextBox()
        Me.txtStatBerN = New System.Windows.Forms.TextBox()
        Me.txtStatP = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtStat01 = New System.Windows.Forms.TextBox()
        Me.txtStat00 = New System.Windows.Forms.TextBox()
        Me.lblStatStep11 = New System.Windows.Forms.Label()
        Me.txtStatA = New System.Windows.Forms.TextBox()
        Me.lblStatStrOut = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.lblStatOut = New System.Windows.Forms.Label()
        Me.txtStatB = New System.Windows.Forms.TextBox()
        Me.lblStatStep2 = New System.Windows.Forms.Label()
        Me.txtStatA1 = New System.Windows.Forms.TextBox()
        Me.lblStatStep1 = New System.Windows.Forms.Label()
        Me.txtStatB1 = New System.Windows.Forms.TextBox()
        Me.btnStatA = New System.Windows.Forms.Button()
        Me.lblStatA = New System.Windows.Forms.Label()
        Me.btnStatA1 = New System.Windows.Forms.Button()
        Me.lblStatA1 = New System.Windows.Forms.Label()
        Me.btnStatB = New System.Windows.Forms.Button()
        Me.lblStatB = New System.Windows.Forms.Label()
        Me.btnStatB1 = New System.Windows.Forms.Button()
        Me.lblStatB1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblStatSאtrOutBino = New System.Windows.Forms.Label()
        Me.lblStatOutBino = New System.Windows.Forms.Label()
        Me.btnStatCalc = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtStatK = New System.Windows.Forms.TextBox()
        Me.lblStatK = New System.Windows.Forms.Label()
        Me.txtStatN = New System.Windows.Forms.TextBox()
        Me.lblStatN = New System.Windows.Forms.Label()
        Me.tabTriAngle = New System.Windows.Forms.TabPage()
        Me.btnTriCalc = New System.Windows.Forms.Button()
        Me.btnTriDel = New System.Windows.Forms.Button()
        Me.lblTriExpHe = New System.Windows.Forms.Label()
        Me.lblTriExpEn = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTriOutGamma = New System.Windows.Forms.Label()
        Me.lblTriOutH = New System.Windows.Forms.Label()
        Me.lblTriOutQ = New System.Windows.Forms.Label()
        Me.lblTriOutP = New System.Windows.Forms.Label()
        Me.lblTriOutBeta = New System.Windows.Forms.Label()
        Me.lblTriOutAlpha = New System.Windows.Forms.Label()
        Me.lblTriOutB = New System.Windows.Forms.Label()
        Me.lblTriOutC = New System.Windows.Forms.Label()
        Me.lblTriOutA = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtTriC = New System.Windows.Forms.TextBox()
        Me.txtTriB = New System.Windows.Forms.TextBox()
        Me.txtTriGamma = New System.Windows.Forms.TextBox()
        Me.txtTriBeta = New System.Windows.Forms.TextBox()
        Me.txtTriA = New System.Windows.Forms.TextBox()
        Me.lblTriC = New System.Windows.Forms.Label()
        Me.txtTriAlpha = New System.Windows.Forms.TextBox()
        Me.lblTriB = New System.Windows.Forms.Label()
        Me.lblTriA = New System.Windows.Forms.Label()
        Me.lblTriAlpha = New System.Windows.Forms.Label()
        Me.lblTriGamma = New System.Windows.Forms.Label()
        Me.lblTriBeta = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.tabGame = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkGame100 = New System.Windows.Forms.RadioButton()
        Me.chkGame1000 = New System.Windows.Forms.RadioButton()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.lblGameOut = New System.Windows.Forms.Label()
        Me.txtGameHidden = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnGameGen = New System.Windows.Forms.Button()
        Me.tabAbout = New System.Windows.Forms.TabPage()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.tabNews = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.lblTop = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnQuadCalc = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblQuad = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.radSt = New System.Windows.Forms.RadioButton()
        Me.radGt = New System.Windows.Forms.RadioButton()
        Me.txtC2 = New System.Windows.Forms.TextBox()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.lblC2 = New System.Windows.Forms.Label()
        Me.lblB2 = New System.Windows.Forms.Label()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.btnProgCalc1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnProDel1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblLinaerExp = New System.Windows.Forms.Label()
        Me.tabGeneralProg.SuspendLayout()
        Me.tabQuad.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuad6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuad5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuad2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuad4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuad3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuad1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpQuadResults.SuspendLayout()
        Me.tabLinear.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.picMatEq2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMatEq3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProg.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.grpVars.SuspendLayout()
        Me.grpType.SuspendLayout()
        Me.grpProResults.SuspendLayout()
        Me.tabGenProg.SuspendLayout()
        Me.tabCircle.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabUnEquation.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.tabStat.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTriAngle.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGame.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabAbout.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNews.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabGeneralProg
        '
        Me.tabGeneralProg.Controls.Add(Me.tabQuad)
        Me.tabGeneralProg.Controls.Add(Me.tabLinear)
        Me.tabGeneralProg.Controls.Add(Me.tabProg)
        Me.tabGeneralProg.Controls.Add(Me.tabGenProg)
        Me.tabGeneralProg.Controls.Add(Me.tabCircle)
        Me.tabGeneralProg.Controls.Add(Me.tabUnEquation)
        Me.tabGeneralProg.Controls.Add(Me.tabStat)
        Me.tabGeneralProg.Controls.Add(Me.tabTriAngle)
        Me.tabGeneralProg.Controls.Add(Me.tabGame)
        Me.tabGeneralProg.Controls.Add(Me.tabAbout)
        Me.tabGeneralProg.Controls.Add(Me.tabNews)
        Me.tabGeneralProg.HotTrack = True
        Me.tabGeneralProg.Location = New System.Drawing.Point(44, 78)
        Me.tabGeneralProg.Multiline = True
        Me.tabGeneralProg.Name = "tabGeneralProg"
        Me.tabGeneralProg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabGeneralProg.SelectedIndex = 0
        Me.tabGeneralProg.Size = New System.Drawing.Size(720, 446)
        Me.tabGeneralProg.TabIndex = 0
        '
        'tabQuad
        '
        Me.tabQuad.BackColor = System.Drawing.Color.BurlyWood
        Me.tabQuad.Controls.Add(Me.lblQuad6)
        Me.tabQuad.Controls.Add(Me.lblQuad3)
        Me.tabQuad.Controls.Add(Me.lblQuad4)
        Me.tabQuad.Controls.Add(Me.lblQuad1)
        Me.tabQuad.Controls.Add(Me.lblQuad5)
        Me.tabQuad.Controls.Add(Me.lblQuad2)
        Me.tabQuad.Controls.Add(Me.lblQuadX2)
        Me.tabQuad.Controls.Add(Me.lblQuadX1)
        Me.tabQuad.Controls.Add(Me.PictureBox9)
        Me.tabQuad.Controls.Add(Me.picQuad6)
        Me.tabQuad.Controls.Add(Me.picQuad5)
        Me.tabQuad.Controls.Add(Me.picQuad2)
        Me.tabQuad.Controls.Add(Me.picQuad4)
        Me.tabQuad.Controls.Add(Me.picQuad3)
        Me.tabQuad.Controls.Add(Me.picQuad1)
        Me.tabQuad.Controls.Add(Me.grpQuadResults)
        Me.tabQuad.Controls.Add(Me.lblExpHe)
        Me.tabQuad.Controls.Add(Me.lblExpEn)
        Me.tabQuad.Controls.Add(Me.lblC)
        Me.tabQuad.Controls.Add(Me.lblB)
        Me.tabQuad.Controls.Add(Me.lblA)
        Me.tabQuad.Controls.Add(Me.lbl9)
        Me.tabQuad.Controls.Add(Me.lbl2)
        Me.tabQuad.Controls.Add(Me.lbl1)
        Me.tabQuad.Controls.Add(Me.txtC)
        Me.tabQuad.Controls.Add(Me.txtB)
        Me.tabQuad.Controls.Add(Me.txtA)
        Me.tabQuad.Controls.Add(Me.btnDel)
        Me.tabQuad.Controls.Add(Me.btnCalc)
        Me.tabQuad.Location = New System.Drawing.Point(4, 40)
        Me.tabQuad.Name = "tabQuad"
        Me.tabQuad.Padding = New System.Windows.Forms.Padding(3)
        Me.tabQuad.Size = New System.Drawing.Size(712, 402)
        Me.tabQuad.TabIndex = 0
        Me.tabQuad.Text = "משוואה ריבועית"
        '
        'lblQuad6
        '
        Me.lblQuad6.AutoSize = True
        Me.lblQuad6.Location = New System.Drawing.Point(630, 376)
        Me.lblQuad6.Name = "lblQuad6"
        Me.lblQuad6.Size = New System.Drawing.Size(13, 13)
        Me.lblQuad6.TabIndex = 19
        Me.lblQuad6.Text = "+"
        '
        'lblQuad3
        '
        Me.lblQuad3.AutoSize = True
        Me.lblQuad3.Location = New System.Drawing.Point(630, 349)
        Me.lblQuad3.Name = "lblQuad3"
        Me.lblQuad3.Size = New System.Drawing.Size(13, 13)
        Me.lblQuad3.TabIndex = 19
        Me.lblQuad3.Text = "+"
        '
        'lblQuad4
        '
        Me.lblQuad4.AutoSize = True
        Me.lblQuad4.Location = New System.Drawing.Point(463, 376)
        Me.lblQuad4.Name = "lblQuad4"
        Me.lblQuad4.Size = New System.Drawing.Size(13, 13)
        Me.lblQuad4.TabIndex = 19
        Me.lblQuad4.Text = "+"
        '
        'lblQuad1
        '
        Me.lblQuad1.AutoSize = True
        Me.lblQuad1.Location = New System.Drawing.Point(463, 349)
        Me.lblQuad1.Name = "lblQuad1"
        Me.lblQuad1.Size = New System.Drawing.Size(13, 13)
        Me.lblQuad1.TabIndex = 19
        Me.lblQuad1.Text = "+"
        '
        'lblQuad5
        '
        Me.lblQuad5.AutoSize = True
        Me.lblQuad5.Location = New System.Drawing.Point(548, 376)
        Me.lblQuad5.Name = "lblQuad5"
        Me.lblQuad5.Size = New System.Drawing.Size(13, 13)
        Me.lblQuad5.TabIndex = 19
        Me.lblQuad5.Text = "+"
        '
        'lblQuad2
        '
        Me.lblQuad2.AutoSize = True
        Me.lblQuad2.Location = New System.Drawing.Point(548, 349)
        Me.lblQuad2.Name = "lblQuad2"
        Me.lblQuad2.Size = New System.Drawing.Size(13, 13)
        Me.lblQuad2.TabIndex = 19
        Me.lblQuad2.Text = "+"
        '
        'lblQuadX2
        '
        Me.lblQuadX2.AutoSize = True
        Me.lblQuadX2.Location = New System.Drawing.Point(586, 380)
        Me.lblQuadX2.Name = "lblQuadX2"
        Me.lblQuadX2.Size = New System.Drawing.Size(14, 13)
        Me.lblQuadX2.TabIndex = 18
        Me.lblQuadX2.Text = "X"
        '
        'lblQuadX1
        '
        Me.lblQuadX1.AutoSize = True
        Me.lblQuadX1.Location = New System.Drawing.Point(501, 380)
        Me.lblQuadX1.Name = "lblQuadX1"
        Me.lblQuadX1.Size = New System.Drawing.Size(14, 13)
        Me.lblQuadX1.TabIndex = 18
        Me.lblQuadX1.Text = "X"
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(452, 372)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(200, 1)
        Me.PictureBox9.TabIndex = 17
        Me.PictureBox9.TabStop = False
        '
        'picQuad6
        '
        Me.picQuad6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQuad6.Image = CType(resources.GetObject("picQuad6.Image"), System.Drawing.Image)
        Me.picQuad6.Location = New System.Drawing.Point(452, 117)
        Me.picQuad6.Name = "picQuad6"
        Me.picQuad6.Size = New System.Drawing.Size(222, 202)
        Me.picQuad6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuad6.TabIndex = 16
        Me.picQuad6.TabStop = False
        Me.picQuad6.Visible = False
        '
        'picQuad5
        '
        Me.picQuad5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQuad5.Image = CType(resources.GetObject("picQuad5.Image"), System.Drawing.Image)
        Me.picQuad5.Location = New System.Drawing.Point(452, 117)
        Me.picQuad5.Name = "picQuad5"
        Me.picQuad5.Size = New System.Drawing.Size(222, 202)
        Me.picQuad5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuad5.TabIndex = 16
        Me.picQuad5.TabStop = False
        Me.picQuad5.Visible = False
        '
        'picQuad2
        '
        Me.picQuad2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQuad2.Image = CType(resources.GetObject("picQuad2.Image"), System.Drawing.Image)
        Me.picQuad2.Location = New System.Drawing.Point(452, 117)
        Me.picQuad2.Name = "picQuad2"
        Me.picQuad2.Size = New System.Drawing.Size(222, 202)
        Me.picQuad2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuad2.TabIndex = 16
        Me.picQuad2.TabStop = False
        Me.picQuad2.Visible = False
        '
        'picQuad4
        '
        Me.picQuad4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQuad4.Image = CType(resources.GetObject("picQuad4.Image"), System.Drawing.Image)
        Me.picQuad4.Location = New System.Drawing.Point(452, 117)
        Me.picQuad4.Name = "picQuad4"
        Me.picQuad4.Size = New System.Drawing.Size(222, 202)
        Me.picQuad4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuad4.TabIndex = 16
        Me.picQuad4.TabStop = False
        Me.picQuad4.Visible = False
        '
        'picQuad3
        '
        Me.picQuad3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQuad3.Image = CType(resources.GetObject("picQuad3.Image"), System.Drawing.Image)
        Me.picQuad3.Location = New System.Drawing.Point(452, 117)
        Me.picQuad3.Name = "picQuad3"
        Me.picQuad3.Size = New System.Drawing.Size(222, 202)
        Me.picQuad3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuad3.TabIndex = 16
        Me.picQuad3.TabStop = False
        Me.picQuad3.Visible = False
        '
        'picQuad1
        '
        Me.picQuad1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQuad1.Image = CType(resources.GetObject("picQuad1.Image"), System.Drawing.Image)
        Me.picQuad1.Location = New System.Drawing.Point(452, 117)
        Me.picQuad1.Name = "picQuad1"
        Me.picQuad1.Size = New System.Drawing.Size(222, 202)
        Me.picQuad1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuad1.TabIndex = 16
        Me.picQuad1.TabStop = False
        Me.picQuad1.Visible = False
        '
        'grpQuadResults
        '
        Me.grpQuadResults.Controls.Add(Me.lblQuadKodkod)
        Me.grpQuadResults.Controls.Add(Me.lblQuadStrKodkod)
        Me.grpQuadResults.Controls.Add(Me.lblQuadMinMax)
        Me.grpQuadResults.Controls.Add(Me.lblQuadStrMinMax)
        Me.grpQuadResults.Controls.Add(Me.lblQuadTrinom)
        Me.grpQuadResults.Controls.Add(Me.lblQuadStrTrinom)
        Me.grpQuadResults.Controls.Add(Me.lblStrX1)
        Me.grpQuadResults.Controls.Add(Me.lblStrX2)
        Me.grpQuadResults.Controls.Add(Me.lblX1)
        Me.grpQuadResults.Controls.Add(Me.lblX2)
        Me.grpQuadResults.Location = New System.Drawing.Point(39, 178)
        Me.grpQuadResults.Name = "grpQuadResults"
        Me.grpQuadResults.Size = New System.Drawing.Size(177, 141)
        Me.grpQuadResults.TabIndex = 15
        Me.grpQuadResults.TabStop = False
        Me.grpQuadResults.Text = "תשובות"
        '
        'lblQuadKodkod
        '
        Me.lblQuadKodkod.AutoSize = True
        Me.lblQuadKodkod.Location = New System.Drawing.Point(76, 115)
        Me.lblQuadKodkod.Name = "lblQuadKodkod"
        Me.lblQuadKodkod.Size = New System.Drawing.Size(0, 13)
        Me.lblQuadKodkod.TabIndex = 0
        '
        'lblQuadStrKodkod
        '
        Me.lblQuadStrKodkod.AutoSize = True
        Me.lblQuadStrKodkod.Location = New System.Drawing.Point(16, 115)
        Me.lblQuadStrKodkod.Name = "lblQuadStrKodkod"
        Me.lblQuadStrKodkod.Size = New System.Drawing.Size(45, 13)
        Me.lblQuadStrKodkod.TabIndex = 0
        Me.lblQuadStrKodkod.Text = "קודקוד"
        '
        'lblQuadMinMax
        '
        Me.lblQuadMinMax.AutoSize = True
        Me.lblQuadMinMax.Location = New System.Drawing.Point(76, 95)
        Me.lblQuadMinMax.Name = "lblQuadMinMax"
        Me.lblQuadMinMax.Size = New System.Drawing.Size(0, 13)
        Me.lblQuadMinMax.TabIndex = 0
        '
        'lblQuadStrMinMax
        '
        Me.lblQuadStrMinMax.AutoSize = True
        Me.lblQuadStrMinMax.Location = New System.Drawing.Point(16, 93)
        Me.lblQuadStrMinMax.Name = "lblQuadStrMinMax"
        Me.lblQuadStrMinMax.Size = New System.Drawing.Size(55, 13)
        Me.lblQuadStrMinMax.TabIndex = 0
        Me.lblQuadStrMinMax.Text = "Min./Max."
        '
        'lblQuadTrinom
        '
        Me.lblQuadTrinom.AutoSize = True
        Me.lblQuadTrinom.Location = New System.Drawing.Point(76, 72)
        Me.lblQuadTrinom.Name = "lblQuadTrinom"
        Me.lblQuadTrinom.Size = New System.Drawing.Size(0, 13)
        Me.lblQuadTrinom.TabIndex = 0
        '
        'lblQuadStrTrinom
        '
        Me.lblQuadStrTrinom.AutoSize = True
        Me.lblQuadStrTrinom.Location = New System.Drawing.Point(16, 70)
        Me.lblQuadStrTrinom.Name = "lblQuadStrTrinom"
        Me.lblQuadStrTrinom.Size = New System.Drawing.Size(42, 13)
        Me.lblQuadStrTrinom.TabIndex = 0
        Me.lblQuadStrTrinom.Text = "טרינום"
        '
        'lblStrX1
        '
        Me.lblStrX1.AutoSize = True
        Me.lblStrX1.Location = New System.Drawing.Point(16, 27)
        Me.lblStrX1.Name = "lblStrX1"
        Me.lblStrX1.Size = New System.Drawing.Size(24, 13)
        Me.lblStrX1.TabIndex = 10
        Me.lblStrX1.Text = "x1="
        '
        'lblStrX2
        '
        Me.lblStrX2.AutoSize = True
        Me.lblStrX2.Location = New System.Drawing.Point(16, 49)
        Me.lblStrX2.Name = "lblStrX2"
        Me.lblStrX2.Size = New System.Drawing.Size(24, 13)
        Me.lblStrX2.TabIndex = 10
        Me.lblStrX2.Text = "x2="
        '
        'lblX1
        '
        Me.lblX1.AutoSize = True
        Me.lblX1.Location = New System.Drawing.Point(76, 24)
        Me.lblX1.Name = "lblX1"
        Me.lblX1.Size = New System.Drawing.Size(0, 13)
        Me.lblX1.TabIndex = 6
        '
        'lblX2
        '
        Me.lblX2.AutoSize = True
        Me.lblX2.Location = New System.Drawing.Point(76, 44)
        Me.lblX2.Name = "lblX2"
        Me.lblX2.Size = New System.Drawing.Size(0, 13)
        Me.lblX2.TabIndex = 7
        '
        'lblExpHe
        '
        Me.lblExpHe.AutoSize = True
        Me.lblExpHe.Location = New System.Drawing.Point(265, 51)
        Me.lblExpHe.Name = "lblExpHe"
        Me.lblExpHe.Size = New System.Drawing.Size(288, 26)
        Me.lblExpHe.TabIndex = 14
        Me.lblExpHe.Text = "הכנס את ערכי המשוואה. המשוואה צריכה להיות בצורה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ax²+bx+c=0"
        '
        'lblExpEn
        '
        Me.lblExpEn.AutoSize = True
        Me.lblExpEn.Location = New System.Drawing.Point(64, 17)
        Me.lblExpEn.Name = "lblExpEn"
        Me.lblExpEn.Size = New System.Drawing.Size(382, 13)
        Me.lblExpEn.TabIndex = 13
        Me.lblExpEn.Text = "Insert the values of a, b and c of the equation in the following form: ax²+bx+c=0" & Global.Microsoft.VisualBasic.ChrW(33)
        Me.lblExpEn.Visible = False
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Location = New System.Drawing.Point(220, 100)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(13, 13)
        Me.lblC.TabIndex = 12
        Me.lblC.Text = "c"
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Location = New System.Drawing.Point(146, 103)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(13, 13)
        Me.lblB.TabIndex = 12
        Me.lblB.Text = "b"
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(49, 100)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(28, 13)
        Me.lblA.TabIndex = 12
        Me.lblA.Text = "a!=0"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Location = New System.Drawing.Point(256, 125)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(22, 13)
        Me.lbl9.TabIndex = 11
        Me.lbl9.Text = "= 0"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(178, 122)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(21, 13)
        Me.lbl2.TabIndex = 9
        Me.lbl2.Text = "x +"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(89, 122)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(33, 13)
        Me.lbl1.TabIndex = 9
        Me.lbl1.Text = "x^2 +"
        '
        'txtC
        '
        Me.txtC.Location = New System.Drawing.Point(205, 119)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(44, 20)
        Me.txtC.TabIndex = 4
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(128, 119)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(44, 20)
        Me.txtB.TabIndex = 3
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(39, 119)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(44, 20)
        Me.txtA.TabIndex = 2
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(236, 261)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(75, 23)
        Me.btnDel.TabIndex = 1
        Me.btnDel.Text = "נקה"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(236, 221)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "חשב"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'tabLinear
        '
        Me.tabLinear.BackColor = System.Drawing.Color.BurlyWood
        Me.tabLinear.Controls.Add(Me.lblLinaerExp)
        Me.tabLinear.Controls.Add(Me.lblMatExp)
        Me.tabLinear.Controls.Add(Me.lblMatEq3)
        Me.tabLinear.Controls.Add(Me.lblMatEq2)
        Me.tabLinear.Controls.Add(Me.Label12)
        Me.tabLinear.Controls.Add(Me.lblMatEq1)
        Me.tabLinear.Controls.Add(Me.btnMatClac)
        Me.tabLinear.Controls.Add(Me.btnMatDel)
        Me.tabLinear.Controls.Add(Me.GroupBox12)
        Me.tabLinear.Controls.Add(Me.picMatEq2)
        Me.tabLinear.Controls.Add(Me.lblMatOut1)
        Me.tabLinear.Controls.Add(Me.picMatEq3)
        Me.tabLinear.Controls.Add(Me.lblMatOut2)
        Me.tabLinear.Controls.Add(Me.lblMatOut3)
        Me.tabLinear.Location = New System.Drawing.Point(4, 40)
        Me.tabLinear.Name = "tabLinear"
        Me.tabLinear.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLinear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tabLinear.Size = New System.Drawing.Size(712, 402)
        Me.tabLinear.TabIndex = 6
        Me.tabLinear.Text = "משוואות לינאריות"
        '
        'lblMatExp
        '
        Me.lblMatExp.AutoSize = True
        Me.lblMatExp.Location = New System.Drawing.Point(38, 38)
        Me.lblMatExp.Name = "lblMatExp"
        Me.lblMatExp.Size = New System.Drawing.Size(276, 13)
        Me.lblMatExp.TabIndex = 13
        Me.lblMatExp.Text = "אנא בחר את מספר המשתנים ולאחר זאת לחץ על חשב"
        '
        'lblMatEq3
        '
        Me.lblMatEq3.AutoSize = True
        Me.lblMatEq3.Location = New System.Drawing.Point(47, 323)
        Me.lblMatEq3.Name = "lblMatEq3"
        Me.lblMatEq3.Size = New System.Drawing.Size(0, 13)
        Me.lblMatEq3.TabIndex = 12
        Me.lblMatEq3.Visible = False
        '
        'lblMatEq2
        '
        Me.lblMatEq2.AutoSize = True
        Me.lblMatEq2.Location = New System.Drawing.Point(47, 300)
        Me.lblMatEq2.Name = "lblMatEq2"
        Me.lblMatEq2.Size = New System.Drawing.Size(0, 13)
        Me.lblMatEq2.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(132, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "מספר משתנים ומשוואות"
        '
        'lblMatEq1
        '
        Me.lblMatEq1.AutoSize = True
        Me.lblMatEq1.Location = New System.Drawing.Point(47, 277)
        Me.lblMatEq1.Name = "lblMatEq1"
        Me.lblMatEq1.Size = New System.Drawing.Size(0, 13)
        Me.lblMatEq1.TabIndex = 12
        '
        'btnMatClac
        '
        Me.btnMatClac.Location = New System.Drawing.Point(188, 139)
        Me.btnMatClac.Name = "btnMatClac"
        Me.btnMatClac.Size = New System.Drawing.Size(75, 23)
        Me.btnMatClac.TabIndex = 2
        Me.btnMatClac.Text = "חשב"
        Me.btnMatClac.UseVisualStyleBackColor = True
        '
        'btnMatDel
        '
        Me.btnMatDel.Location = New System.Drawing.Point(188, 176)
        Me.btnMatDel.Name = "btnMatDel"
        Me.btnMatDel.Size = New System.Drawing.Size(75, 23)
        Me.btnMatDel.TabIndex = 11
        Me.btnMatDel.Text = "נקה"
        Me.btnMatDel.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.radMat3)
        Me.GroupBox12.Controls.Add(Me.radMat2)
        Me.GroupBox12.Location = New System.Drawing.Point(41, 74)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(85, 44)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        '
        'radMat3
        '
        Me.radMat3.AutoSize = True
        Me.radMat3.Location = New System.Drawing.Point(43, 19)
        Me.radMat3.Name = "radMat3"
        Me.radMat3.Size = New System.Drawing.Size(31, 17)
        Me.radMat3.TabIndex = 2
        Me.radMat3.TabStop = True
        Me.radMat3.Text = "3"
        Me.radMat3.UseVisualStyleBackColor = True
        '
        'radMat2
        '
        Me.radMat2.AutoSize = True
        Me.radMat2.Checked = True
        Me.radMat2.Location = New System.Drawing.Point(6, 19)
        Me.radMat2.Name = "radMat2"
        Me.radMat2.Size = New System.Drawing.Size(31, 17)
        Me.radMat2.TabIndex = 1
        Me.radMat2.TabStop = True
        Me.radMat2.Text = "2"
        Me.radMat2.UseVisualStyleBackColor = True
        '
        'picMatEq2
        '
        Me.picMatEq2.Image = CType(resources.GetObject("picMatEq2.Image"), System.Drawing.Image)
        Me.picMatEq2.Location = New System.Drawing.Point(41, 139)
        Me.picMatEq2.Name = "picMatEq2"
        Me.picMatEq2.Size = New System.Drawing.Size(100, 60)
        Me.picMatEq2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMatEq2.TabIndex = 10
        Me.picMatEq2.TabStop = False
        '
        'lblMatOut1
        '
        Me.lblMatOut1.AutoSize = True
        Me.lblMatOut1.Location = New System.Drawing.Point(215, 258)
        Me.lblMatOut1.Name = "lblMatOut1"
        Me.lblMatOut1.Size = New System.Drawing.Size(18, 13)
        Me.lblMatOut1.TabIndex = 4
        Me.lblMatOut1.Text = "x="
        '
        'picMatEq3
        '
        Me.picMatEq3.Image = CType(resources.GetObject("picMatEq3.Image"), System.Drawing.Image)
        Me.picMatEq3.Location = New System.Drawing.Point(41, 139)
        Me.picMatEq3.Name = "picMatEq3"
        Me.picMatEq3.Size = New System.Drawing.Size(100, 100)
        Me.picMatEq3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMatEq3.TabIndex = 9
        Me.picMatEq3.TabStop = False
        Me.picMatEq3.Visible = False
        '
        'lblMatOut2
        '
        Me.lblMatOut2.AutoSize = True
        Me.lblMatOut2.Location = New System.Drawing.Point(215, 287)
        Me.lblMatOut2.Name = "lblMatOut2"
        Me.lblMatOut2.Size = New System.Drawing.Size(18, 13)
        Me.lblMatOut2.TabIndex = 5
        Me.lblMatOut2.Text = "y="
        '
        'lblMatOut3
        '
        Me.lblMatOut3.AutoSize = True
        Me.lblMatOut3.Location = New System.Drawing.Point(215, 313)
        Me.lblMatOut3.Name = "lblMatOut3"
        Me.lblMatOut3.Size = New System.Drawing.Size(18, 13)
        Me.lblMatOut3.TabIndex = 5
        Me.lblMatOut3.Text = "z="
        '
        'tabProg
        '
        Me.tabProg.BackColor = System.Drawing.Color.BurlyWood
        Me.tabProg.Controls.Add(Me.GroupBox17)
        Me.tabProg.Controls.Add(Me.brnDelProg)
        Me.tabProg.Controls.Add(Me.btnCalcProg)
        Me.tabProg.Controls.Add(Me.lblProgExpHe)
        Me.tabProg.Controls.Add(Me.grpVars)
        Me.tabProg.Controls.Add(Me.grpType)
        Me.tabProg.Controls.Add(Me.grpProResults)
        Me.tabProg.Location = New System.Drawing.Point(4, 40)
        Me.tabProg.Name = "tabProg"
        Me.tabProg.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProg.Size = New System.Drawing.Size(712, 402)
        Me.tabProg.TabIndex = 2
        Me.tabProg.Text = "סדרות"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.radCalcAN)
        Me.GroupBox17.Controls.Add(Me.radCalcN)
        Me.GroupBox17.Controls.Add(Me.radCalcDQ)
        Me.GroupBox17.Controls.Add(Me.radCalcA1)
        Me.GroupBox17.Location = New System.Drawing.Point(22, 318)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(151, 45)
        Me.GroupBox17.TabIndex = 15
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "לחישוב"
        Me.GroupBox17.Visible = False
        '
        'radCalcAN
        '
        Me.radCalcAN.AutoSize = True
        Me.radCalcAN.Location = New System.Drawing.Point(125, 22)
        Me.radCalcAN.Name = "radCalcAN"
        Me.radCalcAN.Size = New System.Drawing.Size(38, 17)
        Me.radCalcAN.TabIndex = 0
        Me.radCalcAN.TabStop = True
        Me.radCalcAN.Text = "An"
        Me.radCalcAN.UseVisualStyleBackColor = True
        '
        'radCalcN
        '
        Me.radCalcN.AutoSize = True
        Me.radCalcN.Location = New System.Drawing.Point(85, 22)
        Me.radCalcN.Name = "radCalcN"
        Me.radCalcN.Size = New System.Drawing.Size(31, 17)
        Me.radCalcN.TabIndex = 0
        Me.radCalcN.TabStop = True
        Me.radCalcN.Text = "n"
        Me.radCalcN.UseVisualStyleBackColor = True
        '
        'radCalcDQ
        '
        Me.radCalcDQ.AutoSize = True
        Me.radCalcDQ.Location = New System.Drawing.Point(48, 22)
        Me.radCalcDQ.Name = "radCalcDQ"
        Me.radCalcDQ.Size = New System.Drawing.Size(31, 17)
        Me.radCalcDQ.TabIndex = 0
        Me.radCalcDQ.TabStop = True
        Me.radCalcDQ.Text = "d"
        Me.radCalcDQ.UseVisualStyleBackColor = True
        '
        'radCalcA1
        '
        Me.radCalcA1.AutoSize = True
        Me.radCalcA1.Location = New System.Drawing.Point(11, 22)
        Me.radCalcA1.Name = "radCalcA1"
        Me.radCalcA1.Size = New System.Drawing.Size(37, 17)
        Me.radCalcA1.TabIndex = 0
        Me.radCalcA1.TabStop = True
        Me.radCalcA1.Text = "a1"
        Me.radCalcA1.UseVisualStyleBackColor = True
        '
        'brnDelProg
        '
        Me.brnDelProg.Location = New System.Drawing.Point(202, 350)
        Me.brnDelProg.Name = "brnDelProg"
        Me.brnDelProg.Size = New System.Drawing.Size(75, 23)
        Me.brnDelProg.TabIndex = 1
        Me.brnDelProg.Text = "נקה"
        Me.brnDelProg.UseVisualStyleBackColor = True
        '
        'btnCalcProg
        '
        Me.btnCalcProg.Location = New System.Drawing.Point(202, 321)
        Me.btnCalcProg.Name = "btnCalcProg"
        Me.btnCalcProg.Size = New System.Drawing.Size(75, 23)
        Me.btnCalcProg.TabIndex = 0
        Me.btnCalcProg.Text = "חשב"
        Me.btnCalcProg.UseVisualStyleBackColor = True
        '
        'lblProgExpHe
        '
        Me.lblProgExpHe.AutoSize = True
        Me.lblProgExpHe.Location = New System.Drawing.Point(466, 58)
        Me.lblProgExpHe.Name = "lblProgExpHe"
        Me.lblProgExpHe.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblProgExpHe.Size = New System.Drawing.Size(220, 52)
        Me.lblProgExpHe.TabIndex = 14
        Me.lblProgExpHe.Text = "1)בחר את סוג הסדרה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2)הכנס 2 משתנים בלבד" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3)לחץ ע" & _
            "ל ""חשב"" והמשתנה הרביעי יחושב " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ובנוףץ לכך גם סכום הסדרה יוצג" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'grpVars
        '
        Me.grpVars.Controls.Add(Me.txtN)
        Me.grpVars.Controls.Add(Me.txtAN)
        Me.grpVars.Controls.Add(Me.txtDQ)
        Me.grpVars.Controls.Add(Me.txtA1)
        Me.grpVars.Controls.Add(Me.lblN)
        Me.grpVars.Controls.Add(Me.lblAN)
        Me.grpVars.Controls.Add(Me.lblDQ)
        Me.grpVars.Controls.Add(Me.lblA1)
        Me.grpVars.Location = New System.Drawing.Point(22, 160)
        Me.grpVars.Name = "grpVars"
        Me.grpVars.Size = New System.Drawing.Size(151, 152)
        Me.grpVars.TabIndex = 5
        Me.grpVars.TabStop = False
        Me.grpVars.Text = "משתנים"
        '
        'txtN
        '
        Me.txtN.Location = New System.Drawing.Point(56, 87)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(62, 20)
        Me.txtN.TabIndex = 1
        '
        'txtAN
        '
        Me.txtAN.Location = New System.Drawing.Point(56, 120)
        Me.txtAN.Name = "txtAN"
        Me.txtAN.Size = New System.Drawing.Size(62, 20)
        Me.txtAN.TabIndex = 1
        '
        'txtDQ
        '
        Me.txtDQ.Location = New System.Drawing.Point(56, 61)
        Me.txtDQ.Name = "txtDQ"
        Me.txtDQ.Size = New System.Drawing.Size(62, 20)
        Me.txtDQ.TabIndex = 1
        '
        'txtA1
        '
        Me.txtA1.Location = New System.Drawing.Point(56, 31)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(62, 20)
        Me.txtA1.TabIndex = 1
        '
        'lblN
        '
        Me.lblN.AutoSize = True
        Me.lblN.Location = New System.Drawing.Point(20, 90)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(19, 13)
        Me.lblN.TabIndex = 0
        Me.lblN.Text = "n="
        '
        'lblAN
        '
        Me.lblAN.AutoSize = True
        Me.lblAN.Location = New System.Drawing.Point(20, 123)
        Me.lblAN.Name = "lblAN"
        Me.lblAN.Size = New System.Drawing.Size(26, 13)
        Me.lblAN.TabIndex = 0
        Me.lblAN.Text = "An="
        '
        'lblDQ
        '
        Me.lblDQ.AutoSize = True
        Me.lblDQ.Location = New System.Drawing.Point(20, 61)
        Me.lblDQ.Name = "lblDQ"
        Me.lblDQ.Size = New System.Drawing.Size(19, 13)
        Me.lblDQ.TabIndex = 0
        Me.lblDQ.Text = "d="
        '
        'lblA1
        '
        Me.lblA1.AutoSize = True
        Me.lblA1.Location = New System.Drawing.Point(20, 31)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(25, 13)
        Me.lblA1.TabIndex = 0
        Me.lblA1.Text = "a1="
        '
        'grpType
        '
        Me.grpType.Controls.Add(Me.radEndless)
        Me.grpType.Controls.Add(Me.radGeo)
        Me.grpType.Controls.Add(Me.radAri)
        Me.grpType.Location = New System.Drawing.Point(22, 58)
        Me.grpType.Name = "grpType"
        Me.grpType.Size = New System.Drawing.Size(151, 92)
        Me.grpType.TabIndex = 4
        Me.grpType.TabStop = False
        Me.grpType.Text = "סוג"
        '
        'radEndless
        '
        Me.radEndless.AutoSize = True
        Me.radEndless.Location = New System.Drawing.Point(16, 68)
        Me.radEndless.Name = "radEndless"
        Me.radEndless.Size = New System.Drawing.Size(77, 17)
        Me.radEndless.TabIndex = 2
        Me.radEndless.TabStop = True
        Me.radEndless.Text = "אין סופית"
        Me.radEndless.UseVisualStyleBackColor = True
        '
        'radGeo
        '
        Me.radGeo.AutoSize = True
        Me.radGeo.Location = New System.Drawing.Point(16, 44)
        Me.radGeo.Name = "radGeo"
        Me.radGeo.Size = New System.Drawing.Size(63, 17)
        Me.radGeo.TabIndex = 1
        Me.radGeo.TabStop = True
        Me.radGeo.Text = "הנדסית"
        Me.radGeo.UseVisualStyleBackColor = True
        '
        'radAri
        '
        Me.radAri.AutoSize = True
        Me.radAri.Location = New System.Drawing.Point(16, 21)
        Me.radAri.Name = "radAri"
        Me.radAri.Size = New System.Drawing.Size(70, 17)
        Me.radAri.TabIndex = 0
        Me.radAri.TabStop = True
        Me.radAri.Text = "חשבונית"
        Me.radAri.UseVisualStyleBackColor = True
        '
        'grpProResults
        '
        Me.grpProResults.Controls.Add(Me.lblOutSN)
        Me.grpProResults.Controls.Add(Me.lblStrOutA1)
        Me.grpProResults.Controls.Add(Me.lblStrOutSN)
        Me.grpProResults.Controls.Add(Me.lblStrOutDQ)
        Me.grpProResults.Controls.Add(Me.lblOutAN)
        Me.grpProResults.Controls.Add(Me.lblOutA1)
        Me.grpProResults.Controls.Add(Me.lblOutN)
        Me.grpProResults.Controls.Add(Me.lblStrOutN)
        Me.grpProResults.Controls.Add(Me.lblStrOutAN)
        Me.grpProResults.Controls.Add(Me.lblOutDQ)
        Me.grpProResults.Location = New System.Drawing.Point(186, 62)
        Me.grpProResults.Name = "grpProResults"
        Me.grpProResults.Size = New System.Drawing.Size(107, 250)
        Me.grpProResults.TabIndex = 12
        Me.grpProResults.TabStop = False
        Me.grpProResults.Text = "Results (תשובות)"
        '
        'lblOutSN
        '
        Me.lblOutSN.AutoSize = True
        Me.lblOutSN.Location = New System.Drawing.Point(63, 158)
        Me.lblOutSN.Name = "lblOutSN"
        Me.lblOutSN.Size = New System.Drawing.Size(0, 13)
        Me.lblOutSN.TabIndex = 11
        '
        'lblStrOutA1
        '
        Me.lblStrOutA1.AutoSize = True
        Me.lblStrOutA1.Location = New System.Drawing.Point(16, 31)
        Me.lblStrOutA1.Name = "lblStrOutA1"
        Me.lblStrOutA1.Size = New System.Drawing.Size(25, 13)
        Me.lblStrOutA1.TabIndex = 6
        Me.lblStrOutA1.Text = "a1="
        '
        'lblStrOutSN
        '
        Me.lblStrOutSN.AutoSize = True
        Me.lblStrOutSN.Location = New System.Drawing.Point(13, 158)
        Me.lblStrOutSN.Name = "lblStrOutSN"
        Me.lblStrOutSN.Size = New System.Drawing.Size(26, 13)
        Me.lblStrOutSN.TabIndex = 10
        Me.lblStrOutSN.Text = "Sn="
        '
        'lblStrOutDQ
        '
        Me.lblStrOutDQ.AutoSize = True
        Me.lblStrOutDQ.Location = New System.Drawing.Point(16, 65)
        Me.lblStrOutDQ.Name = "lblStrOutDQ"
        Me.lblStrOutDQ.Size = New System.Drawing.Size(19, 13)
        Me.lblStrOutDQ.TabIndex = 7
        Me.lblStrOutDQ.Text = "d="
        '
        'lblOutAN
        '
        Me.lblOutAN.AutoSize = True
        Me.lblOutAN.Location = New System.Drawing.Point(63, 124)
        Me.lblOutAN.Name = "lblOutAN"
        Me.lblOutAN.Size = New System.Drawing.Size(0, 13)
        Me.lblOutAN.TabIndex = 9
        '
        'lblOutA1
        '
        Me.lblOutA1.AutoSize = True
        Me.lblOutA1.Location = New System.Drawing.Point(63, 31)
        Me.lblOutA1.Name = "lblOutA1"
        Me.lblOutA1.Size = New System.Drawing.Size(0, 13)
        Me.lblOutA1.TabIndex = 6
        '
        'lblOutN
        '
        Me.lblOutN.AutoSize = True
        Me.lblOutN.Location = New System.Drawing.Point(63, 90)
        Me.lblOutN.Name = "lblOutN"
        Me.lblOutN.Size = New System.Drawing.Size(0, 13)
        Me.lblOutN.TabIndex = 8
        '
        'lblStrOutN
        '
        Me.lblStrOutN.AutoSize = True
        Me.lblStrOutN.Location = New System.Drawing.Point(16, 90)
        Me.lblStrOutN.Name = "lblStrOutN"
        Me.lblStrOutN.Size = New System.Drawing.Size(19, 13)
        Me.lblStrOutN.TabIndex = 8
        Me.lblStrOutN.Text = "n="
        '
        'lblStrOutAN
        '
        Me.lblStrOutAN.AutoSize = True
        Me.lblStrOutAN.Location = New System.Drawing.Point(16, 124)
        Me.lblStrOutAN.Name = "lblStrOutAN"
        Me.lblStrOutAN.Size = New System.Drawing.Size(26, 13)
        Me.lblStrOutAN.TabIndex = 9
        Me.lblStrOutAN.Text = "An="
        '
        'lblOutDQ
        '
        Me.lblOutDQ.AutoSize = True
        Me.lblOutDQ.Location = New System.Drawing.Point(63, 65)
        Me.lblOutDQ.Name = "lblOutDQ"
        Me.lblOutDQ.Size = New System.Drawing.Size(0, 13)
        Me.lblOutDQ.TabIndex = 7
        '
        'tabGenProg
        '
        Me.tabGenProg.BackColor = System.Drawing.Color.BurlyWood
        Me.tabGenProg.Controls.Add(Me.lblNesExp)
        Me.tabGenProg.Controls.Add(Me.btnNesDel)
        Me.tabGenProg.Controls.Add(Me.txtNesOut)
        Me.tabGenProg.Controls.Add(Me.Label25)
        Me.tabGenProg.Controls.Add(Me.btnNesCalc)
        Me.tabGenProg.Controls.Add(Me.txtNesA1N)
        Me.tabGenProg.Controls.Add(Me.Label29)
        Me.tabGenProg.Controls.Add(Me.txtNesA1)
        Me.tabGenProg.Controls.Add(Me.Label28)
        Me.tabGenProg.Controls.Add(Me.Label26)
        Me.tabGenProg.Controls.Add(Me.txtNesN2)
        Me.tabGenProg.Controls.Add(Me.txtNesX)
        Me.tabGenProg.Controls.Add(Me.Label27)
        Me.tabGenProg.Controls.Add(Me.txtNesN)
        Me.tabGenProg.Location = New System.Drawing.Point(4, 40)
        Me.tabGenProg.Name = "tabGenProg"
        Me.tabGenProg.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGenProg.Size = New System.Drawing.Size(712, 402)
        Me.tabGenProg.TabIndex = 10
        Me.tabGenProg.Text = "סדרה כללית"
        '
        'lblNesExp
        '
        Me.lblNesExp.AutoSize = True
        Me.lblNesExp.Location = New System.Drawing.Point(410, 48)
        Me.lblNesExp.Name = "lblNesExp"
        Me.lblNesExp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNesExp.Size = New System.Drawing.Size(272, 78)
        Me.lblNesExp.TabIndex = 17
        Me.lblNesExp.Text = _
            "הוראות:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1) בשורה הראשונה הכנס את מקומו הסידורי" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ואת ערכו ש" & _
            "ל האיבר הנתון." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2) בשורה השנייה הכנס" & _
            " את מקדמי n והמקדם החופשי" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(הלא תלוי ב-n) לפי הנוסחה."
        '
        'btnNesDel
        '
        Me.btnNesDel.Location = New System.Drawing.Point(193, 157)
        Me.btnNesDel.Name = "btnNesDel"
        Me.btnNesDel.Size = New System.Drawing.Size(75, 23)
        Me.btnNesDel.TabIndex = 16
        Me.btnNesDel.Text = "נקה"
        Me.btnNesDel.UseVisualStyleBackColor = True
        '
        'txtNesOut
        '
        Me.txtNesOut.Location = New System.Drawing.Point(54, 128)
        Me.txtNesOut.Multiline = True
        Me.txtNesOut.Name = "txtNesOut"
        Me.txtNesOut.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNesOut.Size = New System.Drawing.Size(133, 174)
        Me.txtNesOut.TabIndex = 15
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(100, 52)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "="
        '
        'btnNesCalc
        '
        Me.btnNesCalc.Location = New System.Drawing.Point(193, 128)
        Me.btnNesCalc.Name = "btnNesCalc"
        Me.btnNesCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnNesCalc.TabIndex = 2
        Me.btnNesCalc.Text = "חשב"
        Me.btnNesCalc.UseVisualStyleBackColor = True
        '
        'txtNesA1N
        '
        Me.txtNesA1N.Location = New System.Drawing.Point(74, 49)
        Me.txtNesA1N.Name = "txtNesA1N"
        Me.txtNesA1N.Size = New System.Drawing.Size(25, 20)
        Me.txtNesA1N.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label29.Location = New System.Drawing.Point(59, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 16)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "a"
        '
        'txtNesA1
        '
        Me.txtNesA1.Location = New System.Drawing.Point(131, 48)
        Me.txtNesA1.Name = "txtNesA1"
        Me.txtNesA1.Size = New System.Drawing.Size(137, 20)
        Me.txtNesA1.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.Location = New System.Drawing.Point(57, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 16)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "An+1 = An +"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label26.Location = New System.Drawing.Point(221, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 16)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "n +"
        '
        'txtNesN2
        '
        Me.txtNesN2.Location = New System.Drawing.Point(134, 74)
        Me.txtNesN2.Name = "txtNesN2"
        Me.txtNesN2.Size = New System.Drawing.Size(28, 20)
        Me.txtNesN2.TabIndex = 5
        '
        'txtNesX
        '
        Me.txtNesX.Location = New System.Drawing.Point(246, 74)
        Me.txtNesX.Name = "txtNesX"
        Me.txtNesX.Size = New System.Drawing.Size(28, 20)
        Me.txtNesX.TabIndex = 5
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.Location = New System.Drawing.Point(163, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 16)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "n² +"
        '
        'txtNesN
        '
        Me.txtNesN.Location = New System.Drawing.Point(192, 74)
        Me.txtNesN.Name = "txtNesN"
        Me.txtNesN.Size = New System.Drawing.Size(28, 20)
        Me.txtNesN.TabIndex = 5
        '
        'tabCircle
        '
        Me.tabCircle.BackColor = System.Drawing.Color.BurlyWood
        Me.tabCircle.Controls.Add(Me.PictureBox4)
        Me.tabCircle.Controls.Add(Me.lblCirError)
        Me.tabCircle.Controls.Add(Me.GroupBox6)
        Me.tabCircle.Controls.Add(Me.PictureBox3)
        Me.tabCircle.Controls.Add(Me.lblExpCircleHe)
        Me.tabCircle.Controls.Add(Me.Label1)
        Me.tabCircle.Controls.Add(Me.lblExpCircleEn)
        Me.tabCircle.Controls.Add(Me.btnDelCircle)
        Me.tabCircle.Controls.Add(Me.lblCir)
        Me.tabCircle.Controls.Add(Me.lblCirOutRing)
        Me.tabCircle.Controls.Add(Me.lblCirStrRing)
        Me.tabCircle.Controls.Add(Me.Label6)
        Me.tabCircle.Controls.Add(Me.lblCirOutAngle)
        Me.tabCircle.Controls.Add(Me.lblCirOutSector)
        Me.tabCircle.Controls.Add(Me.Label2lblCirStrAngle)
        Me.tabCircle.Controls.Add(Me.lblStrCir)
        Me.tabCircle.Controls.Add(Me.lblCirStrSector)
        Me.tabCircle.Controls.Add(Me.lblDia)
        Me.tabCircle.Controls.Add(Me.Label4)
        Me.tabCircle.Controls.Add(Me.lblCirOutArc)
        Me.tabCircle.Controls.Add(Me.lblStrDia)
        Me.tabCircle.Controls.Add(Me.lblCirStrArc)
        Me.tabCircle.Controls.Add(Me.lblArea)
        Me.tabCircle.Controls.Add(Me.lblStrArea)
        Me.tabCircle.Controls.Add(Me.lblRad)
        Me.tabCircle.Controls.Add(Me.lblStrRad)
        Me.tabCircle.Controls.Add(Me.GroupBox1)
        Me.tabCircle.Controls.Add(Me.txtVar)
        Me.tabCircle.Location = New System.Drawing.Point(4, 40)
        Me.tabCircle.Name = "tabCircle"
        Me.tabCircle.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCircle.Size = New System.Drawing.Size(712, 402)
        Me.tabCircle.TabIndex = 1
        Me.tabCircle.Text = "מעגל"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(402, 111)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'lblCirError
        '
        Me.lblCirError.AutoSize = True
        Me.lblCirError.Location = New System.Drawing.Point(239, 115)
        Me.lblCirError.Name = "lblCirError"
        Me.lblCirError.Size = New System.Drawing.Size(0, 13)
        Me.lblCirError.TabIndex = 10
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtCirRad1)
        Me.GroupBox6.Controls.Add(Me.txtCirRad)
        Me.GroupBox6.Controls.Add(Me.txtCirAngle)
        Me.GroupBox6.Controls.Add(Me.lblCirRad1)
        Me.GroupBox6.Controls.Add(Me.lblCirRad)
        Me.GroupBox6.Controls.Add(Me.lblCirAlpha)
        Me.GroupBox6.Location = New System.Drawing.Point(40, 268)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(147, 123)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        '
        'txtCirRad1
        '
        Me.txtCirRad1.Location = New System.Drawing.Point(91, 88)
        Me.txtCirRad1.Name = "txtCirRad1"
        Me.txtCirRad1.Size = New System.Drawing.Size(47, 20)
        Me.txtCirRad1.TabIndex = 3
        '
        'txtCirRad
        '
        Me.txtCirRad.Location = New System.Drawing.Point(91, 49)
        Me.txtCirRad.Name = "txtCirRad"
        Me.txtCirRad.Size = New System.Drawing.Size(47, 20)
        Me.txtCirRad.TabIndex = 3
        '
        'txtCirAngle
        '
        Me.txtCirAngle.Location = New System.Drawing.Point(91, 13)
        Me.txtCirAngle.Name = "txtCirAngle"
        Me.txtCirAngle.Size = New System.Drawing.Size(47, 20)
        Me.txtCirAngle.TabIndex = 3
        '
        'lblCirRad1
        '
        Me.lblCirRad1.AutoSize = True
        Me.lblCirRad1.Location = New System.Drawing.Point(6, 82)
        Me.lblCirRad1.Name = "lblCirRad1"
        Me.lblCirRad1.Size = New System.Drawing.Size(79, 26)
        Me.lblCirRad1.TabIndex = 2
        Me.lblCirRad1.Text = "רדיוס" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " המעגל הגדול"
        '
        'lblCirRad
        '
        Me.lblCirRad.AutoSize = True
        Me.lblCirRad.Location = New System.Drawing.Point(6, 43)
        Me.lblCirRad.Name = "lblCirRad"
        Me.lblCirRad.Size = New System.Drawing.Size(73, 26)
        Me.lblCirRad.TabIndex = 1
        Me.lblCirRad.Text = "רדיוס" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " המעגל הקטן"
        '
        'lblCirAlpha
        '
        Me.lblCirAlpha.AutoSize = True
        Me.lblCirAlpha.Location = New System.Drawing.Point(6, 20)
        Me.lblCirAlpha.Name = "lblCirAlpha"
        Me.lblCirAlpha.Size = New System.Drawing.Size(29, 13)
        Me.lblCirAlpha.TabIndex = 0
        Me.lblCirAlpha.Text = "זוית"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(416, 268)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(123, 123)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'lblExpCircleHe
        '
        Me.lblExpCircleHe.AutoSize = True
        Me.lblExpCircleHe.Location = New System.Drawing.Point(226, 66)
        Me.lblExpCircleHe.Name = "lblExpCircleHe"
        Me.lblExpCircleHe.Size = New System.Drawing.Size(295, 26)
        Me.lblExpCircleHe.TabIndex = 7
        Me.lblExpCircleHe.Text = ".הכנס את הנתון ובחר אחת מארבעת האפשריות לפי הנתון" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".לחץ על חישוב והמשתנים האחרים י" & _
            "וצגו בצד ימין"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = ":משתנה"
        '
        'lblExpCircleEn
        '
        Me.lblExpCircleEn.AutoSize = True
        Me.lblExpCircleEn.Location = New System.Drawing.Point(37, 24)
        Me.lblExpCircleEn.Name = "lblExpCircleEn"
        Me.lblExpCircleEn.Size = New System.Drawing.Size(378, 26)
        Me.lblExpCircleEn.TabIndex = 5
        Me.lblExpCircleEn.Text = "Insert your Variable into the textbox and choose one of the 4 following options. " & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""Calculate"" and the other information will appear in the" & _
            " right side."
        Me.lblExpCircleEn.Visible = False
        '
        'btnDelCircle
        '
        Me.btnDelCircle.Location = New System.Drawing.Point(594, 350)
        Me.btnDelCircle.Name = "btnDelCircle"
        Me.btnDelCircle.Size = New System.Drawing.Size(75, 41)
        Me.btnDelCircle.TabIndex = 4
        Me.btnDelCircle.Text = "Delete " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnDelCircle.UseVisualStyleBackColor = True
        '
        'lblCir
        '
        Me.lblCir.AutoSize = True
        Me.lblCir.Location = New System.Drawing.Point(305, 235)
        Me.lblCir.Name = "lblCir"
        Me.lblCir.Size = New System.Drawing.Size(0, 13)
        Me.lblCir.TabIndex = 2
        '
        'lblCirOutRing
        '
        Me.lblCirOutRing.AutoSize = True
        Me.lblCirOutRing.Location = New System.Drawing.Point(305, 363)
        Me.lblCirOutRing.Name = "lblCirOutRing"
        Me.lblCirOutRing.Size = New System.Drawing.Size(0, 13)
        Me.lblCirOutRing.TabIndex = 2
        '
        'lblCirStrRing
        '
        Me.lblCirStrRing.AutoSize = True
        Me.lblCirStrRing.Location = New System.Drawing.Point(236, 363)
        Me.lblCirStrRing.Name = "lblCirStrRing"
        Me.lblCirStrRing.Size = New System.Drawing.Size(72, 13)
        Me.lblCirStrRing.TabIndex = 2
        Me.lblCirStrRing.Text = "טבעת (Ring)="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(305, 333)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 2
        '
        'lblCirOutAngle
        '
        Me.lblCirOutAngle.AutoSize = True
        Me.lblCirOutAngle.Location = New System.Drawing.Point(305, 288)
        Me.lblCirOutAngle.Name = "lblCirOutAngle"
        Me.lblCirOutAngle.Size = New System.Drawing.Size(0, 13)
        Me.lblCirOutAngle.TabIndex = 2
        '
        'lblCirOutSector
        '
        Me.lblCirOutSector.AutoSize = True
        Me.lblCirOutSector.Location = New System.Drawing.Point(305, 311)
        Me.lblCirOutSector.Name = "lblCirOutSector"
        Me.lblCirOutSector.Size = New System.Drawing.Size(0, 13)
        Me.lblCirOutSector.TabIndex = 2
        '
        'Label2lblCirStrAngle
        '
        Me.Label2lblCirStrAngle.AutoSize = True
        Me.Label2lblCirStrAngle.Location = New System.Drawing.Point(236, 288)
        Me.Label2lblCirStrAngle.Name = "Label2lblCirStrAngle"
        Me.Label2lblCirStrAngle.Size = New System.Drawing.Size(74, 13)
        Me.Label2lblCirStrAngle.TabIndex = 2
        Me.Label2lblCirStrAngle.Text = "זוית (Angle) ="
        '
        'lblStrCir
        '
        Me.lblStrCir.AutoSize = True
        Me.lblStrCir.Location = New System.Drawing.Point(236, 233)
        Me.lblStrCir.Name = "lblStrCir"
        Me.lblStrCir.Size = New System.Drawing.Size(42, 13)
        Me.lblStrCir.TabIndex = 2
        Me.lblStrCir.Text = "היקף ="
        '
        'lblCirStrSector
        '
        Me.lblCirStrSector.AutoSize = True
        Me.lblCirStrSector.Location = New System.Drawing.Point(236, 311)
        Me.lblCirStrSector.Name = "lblCirStrSector"
        Me.lblCirStrSector.Size = New System.Drawing.Size(85, 13)
        Me.lblCirStrSector.TabIndex = 2
        Me.lblCirStrSector.Text = "נגזרת (Sector) ="
        '
        'lblDia
        '
        Me.lblDia.AutoSize = True
        Me.lblDia.Location = New System.Drawing.Point(305, 189)
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Size = New System.Drawing.Size(0, 13)
        Me.lblDia.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(305, 356)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 2
        '
        'lblCirOutArc
        '
        Me.lblCirOutArc.AutoSize = True
        Me.lblCirOutArc.Location = New System.Drawing.Point(305, 338)
        Me.lblCirOutArc.Name = "lblCirOutArc"
        Me.lblCirOutArc.Size = New System.Drawing.Size(0, 13)
        Me.lblCirOutArc.TabIndex = 2
        '
        'lblStrDia
        '
        Me.lblStrDia.AutoSize = True
        Me.lblStrDia.Location = New System.Drawing.Point(236, 187)
        Me.lblStrDia.Name = "lblStrDia"
        Me.lblStrDia.Size = New System.Drawing.Size(41, 13)
        Me.lblStrDia.TabIndex = 2
        Me.lblStrDia.Text = "קוטר ="
        '
        'lblCirStrArc
        '
        Me.lblCirStrArc.AutoSize = True
        Me.lblCirStrArc.Location = New System.Drawing.Point(236, 338)
        Me.lblCirStrArc.Name = "lblCirStrArc"
        Me.lblCirStrArc.Size = New System.Drawing.Size(61, 13)
        Me.lblCirStrArc.TabIndex = 2
        Me.lblCirStrArc.Text = "קשת (Arc)="
        '
        'lblArea
        '
        Me.lblArea.AutoSize = True
        Me.lblArea.Location = New System.Drawing.Point(305, 212)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(0, 13)
        Me.lblArea.TabIndex = 2
        '
        'lblStrArea
        '
        Me.lblStrArea.AutoSize = True
        Me.lblStrArea.Location = New System.Drawing.Point(236, 210)
        Me.lblStrArea.Name = "lblStrArea"
        Me.lblStrArea.Size = New System.Drawing.Size(39, 13)
        Me.lblStrArea.TabIndex = 2
        Me.lblStrArea.Text = "שטח ="
        '
        'lblRad
        '
        Me.lblRad.AutoSize = True
        Me.lblRad.Location = New System.Drawing.Point(305, 166)
        Me.lblRad.Name = "lblRad"
        Me.lblRad.Size = New System.Drawing.Size(0, 13)
        Me.lblRad.TabIndex = 2
        '
        'lblStrRad
        '
        Me.lblStrRad.AutoSize = True
        Me.lblStrRad.Location = New System.Drawing.Point(236, 164)
        Me.lblStrRad.Name = "lblStrRad"
        Me.lblStrRad.Size = New System.Drawing.Size(46, 13)
        Me.lblStrRad.TabIndex = 2
        Me.lblStrRad.Text = "רדיוס ="
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radDia)
        Me.GroupBox1.Controls.Add(Me.radArea)
        Me.GroupBox1.Controls.Add(Me.radCir)
        Me.GroupBox1.Controls.Add(Me.radRadius)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(147, 110)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "המשתנה הוא ה"
        '
        'radDia
        '
        Me.radDia.AutoSize = True
        Me.radDia.Location = New System.Drawing.Point(16, 37)
        Me.radDia.Name = "radDia"
        Me.radDia.Size = New System.Drawing.Size(101, 17)
        Me.radDia.TabIndex = 3
        Me.radDia.TabStop = True
        Me.radDia.Text = "קוטר (Diameter)"
        Me.radDia.UseVisualStyleBackColor = True
        '
        'radArea
        '
        Me.radArea.AutoSize = True
        Me.radArea.Location = New System.Drawing.Point(16, 60)
        Me.radArea.Name = "radArea"
        Me.radArea.Size = New System.Drawing.Size(79, 17)
        Me.radArea.TabIndex = 2
        Me.radArea.TabStop = True
        Me.radArea.Text = "שטח (Area)"
        Me.radArea.UseVisualStyleBackColor = True
        '
        'radCir
        '
        Me.radCir.AutoSize = True
        Me.radCir.Location = New System.Drawing.Point(16, 83)
        Me.radCir.Name = "radCir"
        Me.radCir.Size = New System.Drawing.Size(128, 17)
        Me.radCir.TabIndex = 0
        Me.radCir.TabStop = True
        Me.radCir.Text = "היקף (Circumference)"
        Me.radCir.UseVisualStyleBackColor = True
        '
        'radRadius
        '
        Me.radRadius.AutoSize = True
        Me.radRadius.Location = New System.Drawing.Point(16, 14)
        Me.radRadius.Name = "radRadius"
        Me.radRadius.Size = New System.Drawing.Size(97, 17)
        Me.radRadius.TabIndex = 1
        Me.radRadius.TabStop = True
        Me.radRadius.Text = "רדיוס (Radius)"
        Me.radRadius.UseVisualStyleBackColor = True
        '
        'txtVar
        '
        Me.txtVar.Location = New System.Drawing.Point(91, 112)
        Me.txtVar.Name = "txtVar"
        Me.txtVar.Size = New System.Drawing.Size(92, 20)
        Me.txtVar.TabIndex = 0
        '
        'tabUnEquation
        '
        Me.tabUnEquation.BackColor = System.Drawing.Color.BurlyWood
        Me.tabUnEquation.Controls.Add(Me.lblUnEqExp)
        Me.tabUnEquation.Controls.Add(Me.btnUnEqDel)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqOut)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL10)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL9)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL8)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL7)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL6)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL5)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL4)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL3)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL2)
        Me.tabUnEquation.Controls.Add(Me.lblUnEqPL1)
        Me.tabUnEquation.Controls.Add(Me.Label17)
        Me.tabUnEquation.Controls.Add(Me.Label16)
        Me.tabUnEquation.Controls.Add(Me.Label15)
        Me.tabUnEquation.Controls.Add(Me.Label14)
        Me.tabUnEquation.Controls.Add(Me.PictureBox7)
        Me.tabUnEquation.Controls.Add(Me.GroupBox15)
        Me.tabUnEquation.Controls.Add(Me.btnUnEqCalc)
        Me.tabUnEquation.Controls.Add(Me.GroupBox14)
        Me.tabUnEquation.Controls.Add(Me.GroupBox13)
        Me.tabUnEquation.Location = New System.Drawing.Point(4, 40)
        Me.tabUnEquation.Name = "tabUnEquation"
        Me.tabUnEquation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUnEquation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tabUnEquation.Size = New System.Drawing.Size(712, 402)
        Me.tabUnEquation.TabIndex = 8
        Me.tabUnEquation.Text = "אי שיוויונים"
        '
        'lblUnEqExp
        '
        Me.lblUnEqExp.AutoSize = True
        Me.lblUnEqExp.Location = New System.Drawing.Point(512, 33)
        Me.lblUnEqExp.Name = "lblUnEqExp"
        Me.lblUnEqExp.Size = New System.Drawing.Size(182, 39)
        Me.lblUnEqExp.TabIndex = 9
        Me.lblUnEqExp.Text = "שים לב:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "האפסים יכולים להיות רק מספרים." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "אין להשתמש בפרמטרים" & _
            " כמו m"
        '
        'btnUnEqDel
        '
        Me.btnUnEqDel.Location = New System.Drawing.Point(398, 119)
        Me.btnUnEqDel.Name = "btnUnEqDel"
        Me.btnUnEqDel.Size = New System.Drawing.Size(75, 23)
        Me.btnUnEqDel.TabIndex = 8
        Me.btnUnEqDel.Text = "נקה"
        Me.btnUnEqDel.UseVisualStyleBackColor = True
        '
        'lblUnEqOut
        '
        Me.lblUnEqOut.AutoSize = True
        Me.lblUnEqOut.Location = New System.Drawing.Point(107, 284)
        Me.lblUnEqOut.Name = "lblUnEqOut"
        Me.lblUnEqOut.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqOut.TabIndex = 7
        '
        'lblUnEqPL10
        '
        Me.lblUnEqPL10.AutoSize = True
        Me.lblUnEqPL10.Location = New System.Drawing.Point(535, 300)
        Me.lblUnEqPL10.Name = "lblUnEqPL10"
        Me.lblUnEqPL10.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL10.TabIndex = 6
        '
        'lblUnEqPL9
        '
        Me.lblUnEqPL9.AutoSize = True
        Me.lblUnEqPL9.Location = New System.Drawing.Point(459, 300)
        Me.lblUnEqPL9.Name = "lblUnEqPL9"
        Me.lblUnEqPL9.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL9.TabIndex = 6
        '
        'lblUnEqPL8
        '
        Me.lblUnEqPL8.AutoSize = True
        Me.lblUnEqPL8.Location = New System.Drawing.Point(380, 300)
        Me.lblUnEqPL8.Name = "lblUnEqPL8"
        Me.lblUnEqPL8.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL8.TabIndex = 6
        '
        'lblUnEqPL7
        '
        Me.lblUnEqPL7.AutoSize = True
        Me.lblUnEqPL7.Location = New System.Drawing.Point(303, 300)
        Me.lblUnEqPL7.Name = "lblUnEqPL7"
        Me.lblUnEqPL7.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL7.TabIndex = 6
        '
        'lblUnEqPL6
        '
        Me.lblUnEqPL6.AutoSize = True
        Me.lblUnEqPL6.Location = New System.Drawing.Point(240, 300)
        Me.lblUnEqPL6.Name = "lblUnEqPL6"
        Me.lblUnEqPL6.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL6.TabIndex = 6
        '
        'lblUnEqPL5
        '
        Me.lblUnEqPL5.AutoSize = True
        Me.lblUnEqPL5.Location = New System.Drawing.Point(535, 270)
        Me.lblUnEqPL5.Name = "lblUnEqPL5"
        Me.lblUnEqPL5.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL5.TabIndex = 6
        '
        'lblUnEqPL4
        '
        Me.lblUnEqPL4.AutoSize = True
        Me.lblUnEqPL4.Location = New System.Drawing.Point(459, 270)
        Me.lblUnEqPL4.Name = "lblUnEqPL4"
        Me.lblUnEqPL4.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL4.TabIndex = 6
        '
        'lblUnEqPL3
        '
        Me.lblUnEqPL3.AutoSize = True
        Me.lblUnEqPL3.Location = New System.Drawing.Point(380, 270)
        Me.lblUnEqPL3.Name = "lblUnEqPL3"
        Me.lblUnEqPL3.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL3.TabIndex = 6
        '
        'lblUnEqPL2
        '
        Me.lblUnEqPL2.AutoSize = True
        Me.lblUnEqPL2.Location = New System.Drawing.Point(303, 270)
        Me.lblUnEqPL2.Name = "lblUnEqPL2"
        Me.lblUnEqPL2.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL2.TabIndex = 6
        '
        'lblUnEqPL1
        '
        Me.lblUnEqPL1.AutoSize = True
        Me.lblUnEqPL1.Location = New System.Drawing.Point(243, 270)
        Me.lblUnEqPL1.Name = "lblUnEqPL1"
        Me.lblUnEqPL1.Size = New System.Drawing.Size(0, 13)
        Me.lblUnEqPL1.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(490, 300)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "X4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(413, 300)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "X3"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(338, 300)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "X2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(268, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "X1"
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(231, 296)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(327, 1)
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.radUnEqBig)
        Me.GroupBox15.Controls.Add(Me.radUnEqSmall)
        Me.GroupBox15.Location = New System.Drawing.Point(129, 42)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(54, 123)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        '
        'radUnEqBig
        '
        Me.radUnEqBig.AutoSize = True
        Me.radUnEqBig.Location = New System.Drawing.Point(7, 42)
        Me.radUnEqBig.Name = "radUnEqBig"
        Me.radUnEqBig.Size = New System.Drawing.Size(37, 17)
        Me.radUnEqBig.TabIndex = 1
        Me.radUnEqBig.TabStop = True
        Me.radUnEqBig.Text = ">0"
        Me.radUnEqBig.UseVisualStyleBackColor = True
        '
        'radUnEqSmall
        '
        Me.radUnEqSmall.AutoSize = True
        Me.radUnEqSmall.Location = New System.Drawing.Point(7, 19)
        Me.radUnEqSmall.Name = "radUnEqSmall"
        Me.radUnEqSmall.Size = New System.Drawing.Size(37, 17)
        Me.radUnEqSmall.TabIndex = 0
        Me.radUnEqSmall.TabStop = True
        Me.radUnEqSmall.Text = "<0"
        Me.radUnEqSmall.UseVisualStyleBackColor = True
        '
        'btnUnEqCalc
        '
        Me.btnUnEqCalc.Location = New System.Drawing.Point(398, 81)
        Me.btnUnEqCalc.Name = "btnUnEqCalc"
        Me.btnUnEqCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnUnEqCalc.TabIndex = 2
        Me.btnUnEqCalc.Text = "חשב"
        Me.btnUnEqCalc.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lblNull4)
        Me.GroupBox14.Controls.Add(Me.lblNull3)
        Me.GroupBox14.Controls.Add(Me.lblNull2)
        Me.GroupBox14.Controls.Add(Me.lblNull1)
        Me.GroupBox14.Controls.Add(Me.txtNull4)
        Me.GroupBox14.Controls.Add(Me.txtNull3)
        Me.GroupBox14.Controls.Add(Me.txtNull2)
        Me.GroupBox14.Controls.Add(Me.txtNull1)
        Me.GroupBox14.Location = New System.Drawing.Point(212, 42)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(168, 123)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "אפסים"
        '
        'lblNull4
        '
        Me.lblNull4.AutoSize = True
        Me.lblNull4.Location = New System.Drawing.Point(6, 94)
        Me.lblNull4.Name = "lblNull4"
        Me.lblNull4.Size = New System.Drawing.Size(26, 13)
        Me.lblNull4.TabIndex = 1
        Me.lblNull4.Text = "X4="
        '
        'lblNull3
        '
        Me.lblNull3.AutoSize = True
        Me.lblNull3.Location = New System.Drawing.Point(7, 68)
        Me.lblNull3.Name = "lblNull3"
        Me.lblNull3.Size = New System.Drawing.Size(26, 13)
        Me.lblNull3.TabIndex = 1
        Me.lblNull3.Text = "X3="
        '
        'lblNull2
        '
        Me.lblNull2.AutoSize = True
        Me.lblNull2.Location = New System.Drawing.Point(6, 43)
        Me.lblNull2.Name = "lblNull2"
        Me.lblNull2.Size = New System.Drawing.Size(26, 13)
        Me.lblNull2.TabIndex = 1
        Me.lblNull2.Text = "X2="
        '
        'lblNull1
        '
        Me.lblNull1.AutoSize = True
        Me.lblNull1.Location = New System.Drawing.Point(6, 17)
        Me.lblNull1.Name = "lblNull1"
        Me.lblNull1.Size = New System.Drawing.Size(26, 13)
        Me.lblNull1.TabIndex = 1
        Me.lblNull1.Text = "X1="
        '
        'txtNull4
        '
        Me.txtNull4.Location = New System.Drawing.Point(58, 91)
        Me.txtNull4.Name = "txtNull4"
        Me.txtNull4.Size = New System.Drawing.Size(100, 20)
        Me.txtNull4.TabIndex = 0
        '
        'txtNull3
        '
        Me.txtNull3.Location = New System.Drawing.Point(58, 65)
        Me.txtNull3.Name = "txtNull3"
        Me.txtNull3.Size = New System.Drawing.Size(100, 20)
        Me.txtNull3.TabIndex = 0
        '
        'txtNull2
        '
        Me.txtNull2.Location = New System.Drawing.Point(58, 40)
        Me.txtNull2.Name = "txtNull2"
        Me.txtNull2.Size = New System.Drawing.Size(100, 20)
        Me.txtNull2.TabIndex = 0
        '
        'txtNull1
        '
        Me.txtNull1.Location = New System.Drawing.Point(58, 14)
        Me.txtNull1.Name = "txtNull1"
        Me.txtNull1.Size = New System.Drawing.Size(100, 20)
        Me.txtNull1.TabIndex = 0
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.radUnEq4)
        Me.GroupBox13.Controls.Add(Me.radUnEq3)
        Me.GroupBox13.Location = New System.Drawing.Point(15, 42)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(99, 123)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "מספר אפסים"
        '
        'radUnEq4
        '
        Me.radUnEq4.AutoSize = True
        Me.radUnEq4.Checked = True
        Me.radUnEq4.Location = New System.Drawing.Point(6, 42)
        Me.radUnEq4.Name = "radUnEq4"
        Me.radUnEq4.Size = New System.Drawing.Size(31, 17)
        Me.radUnEq4.TabIndex = 2
        Me.radUnEq4.TabStop = True
        Me.radUnEq4.Text = "4"
        Me.radUnEq4.UseVisualStyleBackColor = True
        '
        'radUnEq3
        '
        Me.radUnEq3.AutoSize = True
        Me.radUnEq3.Location = New System.Drawing.Point(6, 19)
        Me.radUnEq3.Name = "radUnEq3"
        Me.radUnEq3.Size = New System.Drawing.Size(31, 17)
        Me.radUnEq3.TabIndex = 1
        Me.radUnEq3.Text = "3"
        Me.radUnEq3.UseVisualStyleBackColor = True
        '
        'tabStat
        '
        Me.tabStat.BackColor = System.Drawing.Color.BurlyWood
        Me.tabStat.Controls.Add(Me.GroupBox5)
        Me.tabStat.Controls.Add(Me.GroupBox4)
        Me.tabStat.Controls.Add(Me.GroupBox3)
        Me.tabStat.Location = New System.Drawing.Point(4, 40)
        Me.tabStat.Name = "tabStat"
        Me.tabStat.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStat.Size = New System.Drawing.Size(712, 402)
        Me.tabStat.TabIndex = 3
        Me.tabStat.Text = "הסתברות"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblStatStrOutN)
        Me.GroupBox5.Controls.Add(Me.lblStatStrOutP)
        Me.GroupBox5.Controls.Add(Me.lblStatOutP)
        Me.GroupBox5.Controls.Add(Me.btnStatBerCalc)
        Me.GroupBox5.Controls.Add(Me.lblStatBerK)
        Me.GroupBox5.Controls.Add(Me.lblStatBerN)
        Me.GroupBox5.Controls.Add(Me.lblStatP)
        Me.GroupBox5.Controls.Add(Me.txtStatBerK)
        Me.GroupBox5.Controls.Add(Me.txtStatBerN)
        Me.GroupBox5.Controls.Add(Me.txtStatP)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 243)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(392, 151)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "נוסחאת ברנולי"
        '
        'lblStatStrOutN
        '
        Me.lblStatStrOutN.AutoSize = True
        Me.lblStatStrOutN.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblStatStrOutN.Location = New System.Drawing.Point(126, 103)
        Me.lblStatStrOutN.Name = "lblStatStrOutN"
        Me.lblStatStrOutN.Size = New System.Drawing.Size(10, 12)
        Me.lblStatStrOutN.TabIndex = 6
        Me.lblStatStrOutN.Text = "="
        '
        'lblStatStrOutP
        '
        Me.lblStatStrOutP.AutoSize = True
        Me.lblStatStrOutP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblStatStrOutP.Location = New System.Drawing.Point(113, 96)
        Me.lblStatStrOutP.Name = "lblStatStrOutP"
        Me.lblStatStrOutP.Size = New System.Drawing.Size(19, 20)
        Me.lblStatStrOutP.TabIndex = 5
        Me.lblStatStrOutP.Text = "P"
        '
        'lblStatOutP
        '
        Me.lblStatOutP.AutoSize = True
        Me.lblStatOutP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblStatOutP.Location = New System.Drawing.Point(131, 96)
        Me.lblStatOutP.Name = "lblStatOutP"
        Me.lblStatOutP.Size = New System.Drawing.Size(0, 20)
        Me.lblStatOutP.TabIndex = 4
        '
        'btnStatBerCalc
        '
        Me.btnStatBerCalc.Location = New System.Drawing.Point(111, 66)
        Me.btnStatBerCalc.Name = "btnStatBerCalc"
        Me.btnStatBerCalc.Size = New System.Drawing.Size(200, 23)
        Me.btnStatBerCalc.TabIndex = 3
        Me.btnStatBerCalc.Text = "חשב"
        Me.btnStatBerCalc.UseVisualStyleBackColor = True
        '
        'lblStatBerK
        '
        Me.lblStatBerK.AutoSize = True
        Me.lblStatBerK.Location = New System.Drawing.Point(11, 122)
        Me.lblStatBerK.Name = "lblStatBerK"
        Me.lblStatBerK.Size = New System.Drawing.Size(19, 13)
        Me.lblStatBerK.TabIndex = 2
        Me.lblStatBerK.Text = "k="
        '
        'lblStatBerN
        '
        Me.lblStatBerN.AutoSize = True
        Me.lblStatBerN.Location = New System.Drawing.Point(11, 96)
        Me.lblStatBerN.Name = "lblStatBerN"
        Me.lblStatBerN.Size = New System.Drawing.Size(19, 13)
        Me.lblStatBerN.TabIndex = 2
        Me.lblStatBerN.Text = "n="
        '
        'lblStatP
        '
        Me.lblStatP.AutoSize = True
        Me.lblStatP.Location = New System.Drawing.Point(11, 77)
        Me.lblStatP.Name = "lblStatP"
        Me.lblStatP.Size = New System.Drawing.Size(20, 13)
        Me.lblStatP.TabIndex = 2
        Me.lblStatP.Text = "P="
        '
        'txtStatBerK
        '
        Me.txtStatBerK.Location = New System.Drawing.Point(46, 122)
        Me.txtStatBerK.Name = "txtStatBerK"
        Me.txtStatBerK.Size = New System.Drawing.Size(56, 20)
        Me.txtStatBerK.TabIndex = 1
        '
        'txtStatBerN
        '
        Me.txtStatBerN.Location = New System.Drawing.Point(46, 96)
        Me.txtStatBerN.Name = "txtStatBerN"
        Me.txtStatBerN.Size = New System.Drawing.Size(56, 20)
        Me.txtStatBerN.TabIndex = 1
        '
        'txtStatP
        '
        Me.txtStatP.Location = New System.Drawing.Point(46, 70)
        Me.txtStatP.Name = "txtStatP"
        Me.txtStatP.Size = New System.Drawing.Size(56, 20)
        Me.txtStatP.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(46, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(265, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtStat01)
        Me.GroupBox4.Controls.Add(Me.txtStat00)
        Me.GroupBox4.Controls.Add(Me.lblStatStep11)
        Me.GroupBox4.Controls.Add(Me.txtStatA)
        Me.GroupBox4.Controls.Add(Me.lblStatStrOut)
        Me.GroupBox4.Controls.Add(Me.TextBox6)
        Me.GroupBox4.Controls.Add(Me.lblStatOut)
        Me.GroupBox4.Controls.Add(Me.txtStatB)
        Me.GroupBox4.Controls.Add(Me.lblStatStep2)
        Me.GroupBox4.Controls.Add(Me.txtStatA1)
        Me.GroupBox4.Controls.Add(Me.lblStatStep1)
        Me.GroupBox4.Controls.Add(Me.txtStatB1)
        Me.GroupBox4.Controls.Add(Me.btnStatA)
        Me.GroupBox4.Controls.Add(Me.lblStatA)
        Me.GroupBox4.Controls.Add(Me.btnStatA1)
        Me.GroupBox4.Controls.Add(Me.lblStatA1)
        Me.GroupBox4.Controls.Add(Me.btnStatB)
        Me.GroupBox4.Controls.Add(Me.lblStatB)
        Me.GroupBox4.Controls.Add(Me.btnStatB1)
        Me.GroupBox4.Controls.Add(Me.lblStatB1)
        Me.GroupBox4.Location = New System.Drawing.Point(195, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 216)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'txtStat01
        '
        Me.txtStat01.Location = New System.Drawing.Point(138, 38)
        Me.txtStat01.Name = "txtStat01"
        Me.txtStat01.Size = New System.Drawing.Size(30, 20)
        Me.txtStat01.TabIndex = 0
        '
        'txtStat00
        '
        Me.txtStat00.Location = New System.Drawing.Point(245, 38)
        Me.txtStat00.Name = "txtStat00"
        Me.txtStat00.Size = New System.Drawing.Size(30, 20)
        Me.txtStat00.TabIndex = 0
        '
        'lblStatStep11
        '
        Me.lblStatStep11.AutoSize = True
        Me.lblStatStep11.Location = New System.Drawing.Point(67, 32)
        Me.lblStatStep11.Name = "lblStatStep11"
        Me.lblStatStep11.Size = New System.Drawing.Size(0, 13)
        Me.lblStatStep11.TabIndex = 7
        '
        'txtStatA
        '
        Me.txtStatA.Location = New System.Drawing.Point(273, 76)
        Me.txtStatA.Name = "txtStatA"
        Me.txtStatA.Size = New System.Drawing.Size(30, 20)
        Me.txtStatA.TabIndex = 0
        '
        'lblStatStrOut
        '
        Me.lblStatStrOut.AutoSize = True
        Me.lblStatStrOut.Location = New System.Drawing.Point(24, 155)
        Me.lblStatStrOut.Name = "lblStatStrOut"
        Me.lblStatStrOut.Size = New System.Drawing.Size(40, 13)
        Me.lblStatStrOut.TabIndex = 6
        Me.lblStatStrOut.Text = "Result:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(129, 76)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(0, 20)
        Me.TextBox6.TabIndex = 0
        '
        'lblStatOut
        '
        Me.lblStatOut.AutoSize = True
        Me.lblStatOut.Location = New System.Drawing.Point(70, 155)
        Me.lblStatOut.Name = "lblStatOut"
        Me.lblStatOut.Size = New System.Drawing.Size(0, 13)
        Me.lblStatOut.TabIndex = 5
        '
        'txtStatB
        '
        Me.txtStatB.Location = New System.Drawing.Point(161, 76)
        Me.txtStatB.Name = "txtStatB"
        Me.txtStatB.Size = New System.Drawing.Size(30, 20)
        Me.txtStatB.TabIndex = 0
        '
        'lblStatStep2
        '
        Me.lblStatStep2.AutoSize = True
        Me.lblStatStep2.Location = New System.Drawing.Point(24, 79)
        Me.lblStatStep2.Name = "lblStatStep2"
        Me.lblStatStep2.Size = New System.Drawing.Size(57, 26)
        Me.lblStatStep2.TabIndex = 3
        Me.lblStatStep2.Text = "Step2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (ניסיון 2)"
        '
        'txtStatA1
        '
        Me.txtStatA1.Location = New System.Drawing.Point(223, 76)
        Me.txtStatA1.Name = "txtStatA1"
        Me.txtStatA1.Size = New System.Drawing.Size(30, 20)
        Me.txtStatA1.TabIndex = 0
        '
        'lblStatStep1
        '
        Me.lblStatStep1.AutoSize = True
        Me.lblStatStep1.Location = New System.Drawing.Point(27, 32)
        Me.lblStatStep1.Name = "lblStatStep1"
        Me.lblStatStep1.Size = New System.Drawing.Size(54, 26)
        Me.lblStatStep1.TabIndex = 3
        Me.lblStatStep1.Text = "Step1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ניסיון 1)"
        '
        'txtStatB1
        '
        Me.txtStatB1.Location = New System.Drawing.Point(111, 76)
        Me.txtStatB1.Name = "txtStatB1"
        Me.txtStatB1.Size = New System.Drawing.Size(30, 20)
        Me.txtStatB1.TabIndex = 0
        '
        'btnStatA
        '
        Me.btnStatA.Location = New System.Drawing.Point(273, 118)
        Me.btnStatA.Name = "btnStatA"
        Me.btnStatA.Size = New System.Drawing.Size(30, 23)
        Me.btnStatA.TabIndex = 2
        Me.btnStatA.Text = "="
        Me.btnStatA.UseVisualStyleBackColor = True
        '
        'lblStatA
        '
        Me.lblStatA.AutoSize = True
        Me.lblStatA.Location = New System.Drawing.Point(281, 99)
        Me.lblStatA.Name = "lblStatA"
        Me.lblStatA.Size = New System.Drawing.Size(14, 13)
        Me.lblStatA.TabIndex = 1
        Me.lblStatA.Text = "A"
        '
        'btnStatA1
        '
        Me.btnStatA1.Location = New System.Drawing.Point(225, 118)
        Me.btnStatA1.Name = "btnStatA1"
        Me.btnStatA1.Size = New System.Drawing.Size(30, 23)
        Me.btnStatA1.TabIndex = 2
        Me.btnStatA1.Text = "="
        Me.btnStatA1.UseVisualStyleBackColor = True
        '
        'lblStatA1
        '
        Me.lblStatA1.AutoSize = True
        Me.lblStatA1.Location = New System.Drawing.Point(224, 102)
        Me.lblStatA1.Name = "lblStatA1"
        Me.lblStatA1.Size = New System.Drawing.Size(23, 13)
        Me.lblStatA1.TabIndex = 1
        Me.lblStatA1.Text = "1-A"
        '
        'btnStatB
        '
        Me.btnStatB.Location = New System.Drawing.Point(161, 118)
        Me.btnStatB.Name = "btnStatB"
        Me.btnStatB.Size = New System.Drawing.Size(30, 23)
        Me.btnStatB.TabIndex = 2
        Me.btnStatB.Text = "="
        Me.btnStatB.UseVisualStyleBackColor = True
        '
        'lblStatB
        '
        Me.lblStatB.AutoSize = True
        Me.lblStatB.Location = New System.Drawing.Point(167, 99)
        Me.lblStatB.Name = "lblStatB"
        Me.lblStatB.Size = New System.Drawing.Size(14, 13)
        Me.lblStatB.TabIndex = 1
        Me.lblStatB.Text = "B"
        '
        'btnStatB1
        '
        Me.btnStatB1.Location = New System.Drawing.Point(111, 118)
        Me.btnStatB1.Name = "btnStatB1"
        Me.btnStatB1.Size = New System.Drawing.Size(30, 23)
        Me.btnStatB1.TabIndex = 2
        Me.btnStatB1.Text = "="
        Me.btnStatB1.UseVisualStyleBackColor = True
        '
        'lblStatB1
        '
        Me.lblStatB1.AutoSize = True
        Me.lblStatB1.Location = New System.Drawing.Point(118, 99)
        Me.lblStatB1.Name = "lblStatB1"
        Me.lblStatB1.Size = New System.Drawing.Size(23, 13)
        Me.lblStatB1.TabIndex = 1
        Me.lblStatB1.Text = "1-B"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblStatSאtrOutBino)
        Me.GroupBox3.Controls.Add(Me.lblStatOutBino)
        Me.GroupBox3.Controls.Add(Me.btnStatCalc)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.txtStatK)
        Me.GroupBox3.Controls.Add(Me.lblStatK)
        Me.GroupBox3.Controls.Add(Me.txtStatN)
        Me.GroupBox3.Controls.Add(Me.lblStatN)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(169, 216)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "מקדם בינומי"
        '
        'lblStatSאtrOutBino
        '
        Me.lblStatSאtrOutBino.AutoSize = True
        Me.lblStatSאtrOutBino.Location = New System.Drawing.Point(20, 177)
        Me.lblStatSאtrOutBino.Name = "lblStatSאtrOutBino"
        Me.lblStatSאtrOutBino.Size = New System.Drawing.Size(95, 26)
        Me.lblStatSאtrOutBino.TabIndex = 5
        Me.lblStatSאtrOutBino.Text = "Number of options" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(מספר אפשרויות)"
        '
        'lblStatOutBino
        '
        Me.lblStatOutBino.AutoSize = True
        Me.lblStatOutBino.Location = New System.Drawing.Point(121, 184)
        Me.lblStatOutBino.Name = "lblStatOutBino"
        Me.lblStatOutBino.Size = New System.Drawing.Size(0, 13)
        Me.lblStatOutBino.TabIndex = 4
        '
        'btnStatCalc
        '
        Me.btnStatCalc.Location = New System.Drawing.Point(40, 133)
        Me.btnStatCalc.Name = "btnStatCalc"
        Me.btnStatCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnStatCalc.TabIndex = 3
        Me.btnStatCalc.Text = "חשב"
        Me.btnStatCalc.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(31, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(109, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'txtStatK
        '
        Me.txtStatK.Location = New System.Drawing.Point(51, 101)
        Me.txtStatK.Name = "txtStatK"
        Me.txtStatK.Size = New System.Drawing.Size(51, 20)
        Me.txtStatK.TabIndex = 1
        '
        'lblStatK
        '
        Me.lblStatK.AutoSize = True
        Me.lblStatK.Location = New System.Drawing.Point(6, 104)
        Me.lblStatK.Name = "lblStatK"
        Me.lblStatK.Size = New System.Drawing.Size(19, 13)
        Me.lblStatK.TabIndex = 0
        Me.lblStatK.Text = "k="
        '
        'txtStatN
        '
        Me.txtStatN.Location = New System.Drawing.Point(51, 74)
        Me.txtStatN.Name = "txtStatN"
        Me.txtStatN.Size = New System.Drawing.Size(51, 20)
        Me.txtStatN.TabIndex = 1
        '
        'lblStatN
        '
        Me.lblStatN.AutoSize = True
        Me.lblStatN.Location = New System.Drawing.Point(6, 77)
        Me.lblStatN.Name = "lblStatN"
        Me.lblStatN.Size = New System.Drawing.Size(19, 13)
        Me.lblStatN.TabIndex = 0
        Me.lblStatN.Text = "n="
        '
        'tabTriAngle
        '
        Me.tabTriAngle.BackColor = System.Drawing.Color.BurlyWood
        Me.tabTriAngle.Controls.Add(Me.btnTriCalc)
        Me.tabTriAngle.Controls.Add(Me.btnTriDel)
        Me.tabTriAngle.Controls.Add(Me.lblTriExpHe)
        Me.tabTriAngle.Controls.Add(Me.lblTriExpEn)
        Me.tabTriAngle.Controls.Add(Me.Label8)
        Me.tabTriAngle.Controls.Add(Me.Label2)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutGamma)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutH)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutQ)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutP)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutBeta)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutAlpha)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutB)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutC)
        Me.tabTriAngle.Controls.Add(Me.lblTriOutA)
        Me.tabTriAngle.Controls.Add(Me.GroupBox7)
        Me.tabTriAngle.Controls.Add(Me.PictureBox5)
        Me.tabTriAngle.Location = New System.Drawing.Point(4, 40)
        Me.tabTriAngle.Name = "tabTriAngle"
        Me.tabTriAngle.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTriAngle.Size = New System.Drawing.Size(712, 402)
        Me.tabTriAngle.TabIndex = 5
        Me.tabTriAngle.Text = "משולש ישר זוית"
        '
        'btnTriCalc
        '
        Me.btnTriCalc.Location = New System.Drawing.Point(23, 307)
        Me.btnTriCalc.Name = "btnTriCalc"
        Me.btnTriCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnTriCalc.TabIndex = 11
        Me.btnTriCalc.Text = "חשב"
        Me.btnTriCalc.UseVisualStyleBackColor = True
        '
        'btnTriDel
        '
        Me.btnTriDel.Location = New System.Drawing.Point(120, 307)
        Me.btnTriDel.Name = "btnTriDel"
        Me.btnTriDel.Size = New System.Drawing.Size(75, 23)
        Me.btnTriDel.TabIndex = 10
        Me.btnTriDel.Text = "נקה"
        Me.btnTriDel.UseVisualStyleBackColor = True
        '
        'lblTriExpHe
        '
        Me.lblTriExpHe.AutoSize = True
        Me.lblTriExpHe.Location = New System.Drawing.Point(117, 76)
        Me.lblTriExpHe.Name = "lblTriExpHe"
        Me.lblTriExpHe.Size = New System.Drawing.Size(154, 13)
        Me.lblTriExpHe.TabIndex = 9
        Me.lblTriExpHe.Text = "הכנס בבקשה רק שני משתנים"
        '
        'lblTriExpEn
        '
        Me.lblTriExpEn.AutoSize = True
        Me.lblTriExpEn.Location = New System.Drawing.Point(20, 49)
        Me.lblTriExpEn.Name = "lblTriExpEn"
        Me.lblTriExpEn.Size = New System.Drawing.Size(154, 13)
        Me.lblTriExpEn.TabIndex = 8
        Me.lblTriExpEn.Text = "Please insert only two variables"
        Me.lblTriExpEn.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.Location = New System.Drawing.Point(475, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "M"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(393, 239)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 112)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = ":יחסים" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(178) & "+b" & Global.Microsoft.VisualBasic.ChrW(178) & "=c" & Global.Microsoft.VisualBasic.ChrW(178) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "a" & Global.Microsoft.VisualBasic.ChrW(178) & "=p*c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b" & Global.Microsoft.VisualBasic.ChrW(178) & "=q*c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(178) & "=p*q" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AMC~BCM~" & _
            "ABC"
        '
        'lblTriOutGamma
        '
        Me.lblTriOutGamma.AutoSize = True
        Me.lblTriOutGamma.Location = New System.Drawing.Point(232, 260)
        Me.lblTriOutGamma.Name = "lblTriOutGamma"
        Me.lblTriOutGamma.Size = New System.Drawing.Size(62, 13)
        Me.lblTriOutGamma.TabIndex = 4
        Me.lblTriOutGamma.Text = "gamma= 90"
        '
        'lblTriOutH
        '
        Me.lblTriOutH.AutoSize = True
        Me.lblTriOutH.Location = New System.Drawing.Point(232, 338)
        Me.lblTriOutH.Name = "lblTriOutH"
        Me.lblTriOutH.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutH.TabIndex = 4
        '
        'lblTriOutQ
        '
        Me.lblTriOutQ.AutoSize = True
        Me.lblTriOutQ.Location = New System.Drawing.Point(232, 312)
        Me.lblTriOutQ.Name = "lblTriOutQ"
        Me.lblTriOutQ.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutQ.TabIndex = 4
        '
        'lblTriOutP
        '
        Me.lblTriOutP.AutoSize = True
        Me.lblTriOutP.Location = New System.Drawing.Point(232, 284)
        Me.lblTriOutP.Name = "lblTriOutP"
        Me.lblTriOutP.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutP.TabIndex = 4
        '
        'lblTriOutBeta
        '
        Me.lblTriOutBeta.AutoSize = True
        Me.lblTriOutBeta.Location = New System.Drawing.Point(232, 230)
        Me.lblTriOutBeta.Name = "lblTriOutBeta"
        Me.lblTriOutBeta.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutBeta.TabIndex = 4
        '
        'lblTriOutAlpha
        '
        Me.lblTriOutAlpha.AutoSize = True
        Me.lblTriOutAlpha.Location = New System.Drawing.Point(232, 202)
        Me.lblTriOutAlpha.Name = "lblTriOutAlpha"
        Me.lblTriOutAlpha.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutAlpha.TabIndex = 4
        '
        'lblTriOutB
        '
        Me.lblTriOutB.AutoSize = True
        Me.lblTriOutB.Location = New System.Drawing.Point(232, 156)
        Me.lblTriOutB.Name = "lblTriOutB"
        Me.lblTriOutB.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutB.TabIndex = 4
        '
        'lblTriOutC
        '
        Me.lblTriOutC.AutoSize = True
        Me.lblTriOutC.Location = New System.Drawing.Point(232, 181)
        Me.lblTriOutC.Name = "lblTriOutC"
        Me.lblTriOutC.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutC.TabIndex = 4
        '
        'lblTriOutA
        '
        Me.lblTriOutA.AutoSize = True
        Me.lblTriOutA.Location = New System.Drawing.Point(232, 133)
        Me.lblTriOutA.Name = "lblTriOutA"
        Me.lblTriOutA.Size = New System.Drawing.Size(0, 13)
        Me.lblTriOutA.TabIndex = 4
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtTriC)
        Me.GroupBox7.Controls.Add(Me.txtTriB)
        Me.GroupBox7.Controls.Add(Me.txtTriGamma)
        Me.GroupBox7.Controls.Add(Me.txtTriBeta)
        Me.GroupBox7.Controls.Add(Me.txtTriA)
        Me.GroupBox7.Controls.Add(Me.lblTriC)
        Me.GroupBox7.Controls.Add(Me.txtTriAlpha)
        Me.GroupBox7.Controls.Add(Me.lblTriB)
        Me.GroupBox7.Controls.Add(Me.lblTriA)
        Me.GroupBox7.Controls.Add(Me.lblTriAlpha)
        Me.GroupBox7.Controls.Add(Me.lblTriGamma)
        Me.GroupBox7.Controls.Add(Me.lblTriBeta)
        Me.GroupBox7.Location = New System.Drawing.Point(23, 107)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(174, 182)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Variables"
        '
        'txtTriC
        '
        Me.txtTriC.Location = New System.Drawing.Point(79, 67)
        Me.txtTriC.Name = "txtTriC"
        Me.txtTriC.Size = New System.Drawing.Size(56, 20)
        Me.txtTriC.TabIndex = 1
        '
        'txtTriB
        '
        Me.txtTriB.Location = New System.Drawing.Point(79, 42)
        Me.txtTriB.Name = "txtTriB"
        Me.txtTriB.Size = New System.Drawing.Size(56, 20)
        Me.txtTriB.TabIndex = 1
        '
        'txtTriGamma
        '
        Me.txtTriGamma.Enabled = False
        Me.txtTriGamma.Location = New System.Drawing.Point(79, 146)
        Me.txtTriGamma.Name = "txtTriGamma"
        Me.txtTriGamma.Size = New System.Drawing.Size(56, 20)
        Me.txtTriGamma.TabIndex = 1
        Me.txtTriGamma.Text = "90"
        '
        'txtTriBeta
        '
        Me.txtTriBeta.Location = New System.Drawing.Point(79, 120)
        Me.txtTriBeta.Name = "txtTriBeta"
        Me.txtTriBeta.Size = New System.Drawing.Size(56, 20)
        Me.txtTriBeta.TabIndex = 1
        '
        'txtTriA
        '
        Me.txtTriA.Location = New System.Drawing.Point(79, 19)
        Me.txtTriA.Name = "txtTriA"
        Me.txtTriA.Size = New System.Drawing.Size(56, 20)
        Me.txtTriA.TabIndex = 1
        '
        'lblTriC
        '
        Me.lblTriC.AutoSize = True
        Me.lblTriC.Location = New System.Drawing.Point(16, 74)
        Me.lblTriC.Name = "lblTriC"
        Me.lblTriC.Size = New System.Drawing.Size(13, 13)
        Me.lblTriC.TabIndex = 0
        Me.lblTriC.Text = "c"
        '
        'txtTriAlpha
        '
        Me.txtTriAlpha.AcceptsReturn = True
        Me.txtTriAlpha.Location = New System.Drawing.Point(79, 92)
        Me.txtTriAlpha.Name = "txtTriAlpha"
        Me.txtTriAlpha.Size = New System.Drawing.Size(56, 20)
        Me.txtTriAlpha.TabIndex = 1
        '
        'lblTriB
        '
        Me.lblTriB.AutoSize = True
        Me.lblTriB.Location = New System.Drawing.Point(16, 49)
        Me.lblTriB.Name = "lblTriB"
        Me.lblTriB.Size = New System.Drawing.Size(13, 13)
        Me.lblTriB.TabIndex = 0
        Me.lblTriB.Text = "b"
        '
        'lblTriA
        '
        Me.lblTriA.AutoSize = True
        Me.lblTriA.Location = New System.Drawing.Point(16, 26)
        Me.lblTriA.Name = "lblTriA"
        Me.lblTriA.Size = New System.Drawing.Size(13, 13)
        Me.lblTriA.TabIndex = 0
        Me.lblTriA.Text = "a"
        '
        'lblTriAlpha
        '
        Me.lblTriAlpha.AutoSize = True
        Me.lblTriAlpha.Location = New System.Drawing.Point(16, 99)
        Me.lblTriAlpha.Name = "lblTriAlpha"
        Me.lblTriAlpha.Size = New System.Drawing.Size(33, 13)
        Me.lblTriAlpha.TabIndex = 0
        Me.lblTriAlpha.Text = "alpha"
        '
        'lblTriGamma
        '
        Me.lblTriGamma.AutoSize = True
        Me.lblTriGamma.Location = New System.Drawing.Point(16, 153)
        Me.lblTriGamma.Name = "lblTriGamma"
        Me.lblTriGamma.Size = New System.Drawing.Size(41, 13)
        Me.lblTriGamma.TabIndex = 0
        Me.lblTriGamma.Text = "gamma"
        '
        'lblTriBeta
        '
        Me.lblTriBeta.AutoSize = True
        Me.lblTriBeta.Location = New System.Drawing.Point(16, 127)
        Me.lblTriBeta.Name = "lblTriBeta"
        Me.lblTriBeta.Size = New System.Drawing.Size(28, 13)
        Me.lblTriBeta.TabIndex = 0
        Me.lblTriBeta.Text = "beta"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(396, 49)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(264, 166)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'tabGame
        '
        Me.tabGame.BackColor = System.Drawing.Color.BurlyWood
        Me.tabGame.Controls.Add(Me.GroupBox2)
        Me.tabGame.Controls.Add(Me.HScrollBar1)
        Me.tabGame.Controls.Add(Me.lblGameOut)
        Me.tabGame.Controls.Add(Me.txtGameHidden)
        Me.tabGame.Controls.Add(Me.Button2)
        Me.tabGame.Controls.Add(Me.btnGameGen)
        Me.tabGame.Location = New System.Drawing.Point(4, 40)
        Me.tabGame.Name = "tabGame"
        Me.tabGame.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGame.Size = New System.Drawing.Size(712, 402)
        Me.tabGame.TabIndex = 4
        Me.tabGame.Text = "משחקון"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkGame100)
        Me.GroupBox2.Controls.Add(Me.chkGame1000)
        Me.GroupBox2.Location = New System.Drawing.Point(38, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(102, 72)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "בחר תחום"
        '
        'chkGame100
        '
        Me.chkGame100.AutoSize = True
        Me.chkGame100.Checked = True
        Me.chkGame100.Location = New System.Drawing.Point(17, 19)
        Me.chkGame100.Name = "chkGame100"
        Me.chkGame100.Size = New System.Drawing.Size(52, 17)
        Me.chkGame100.TabIndex = 6
        Me.chkGame100.TabStop = True
        Me.chkGame100.Text = "0-100"
        Me.chkGame100.UseVisualStyleBackColor = True
        '
        'chkGame1000
        '
        Me.chkGame1000.AutoSize = True
        Me.chkGame1000.Location = New System.Drawing.Point(17, 42)
        Me.chkGame1000.Name = "chkGame1000"
        Me.chkGame1000.Size = New System.Drawing.Size(58, 17)
        Me.chkGame1000.TabIndex = 7
        Me.chkGame1000.Text = "0-1000"
        Me.chkGame1000.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(294, 177)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(177, 20)
        Me.HScrollBar1.TabIndex = 5
        '
        'lblGameOut
        '
        Me.lblGameOut.AutoSize = True
        Me.lblGameOut.Location = New System.Drawing.Point(328, 296)
        Me.lblGameOut.Name = "lblGameOut"
        Me.lblGameOut.Size = New System.Drawing.Size(0, 13)
        Me.lblGameOut.TabIndex = 4
        '
        'txtGameHidden
        '
        Me.txtGameHidden.Location = New System.Drawing.Point(294, 143)
        Me.txtGameHidden.Name = "txtGameHidden"
        Me.txtGameHidden.Size = New System.Drawing.Size(177, 20)
        Me.txtGameHidden.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(294, 218)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(177, 41)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "בדוק"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnGameGen
        '
        Me.btnGameGen.Location = New System.Drawing.Point(294, 74)
        Me.btnGameGen.Name = "btnGameGen"
        Me.btnGameGen.Size = New System.Drawing.Size(177, 41)
        Me.btnGameGen.TabIndex = 0
        Me.btnGameGen.Text = "הגרל מספר חדש"
        Me.btnGameGen.UseVisualStyleBackColor = True
        '
        'tabAbout
        '
        Me.tabAbout.BackColor = System.Drawing.Color.BurlyWood
        Me.tabAbout.Controls.Add(Me.PictureBox11)
        Me.tabAbout.Controls.Add(Me.PictureBox10)
        Me.tabAbout.Controls.Add(Me.LinkLabel1)
        Me.tabAbout.Controls.Add(Me.TextBox1)
        Me.tabAbout.Controls.Add(Me.PictureBox6)
        Me.tabAbout.Location = New System.Drawing.Point(4, 40)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAbout.Size = New System.Drawing.Size(712, 402)
        Me.tabAbout.TabIndex = 7
        Me.tabAbout.Text = "אודות"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(24, 60)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(262, 266)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 4
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(24, 60)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(262, 266)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 3
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(630, 340)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(59, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "לאתר שלי"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(292, 60)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(397, 266)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(24, 60)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(262, 266)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'tabNews
        '
        Me.tabNews.BackColor = System.Drawing.Color.BurlyWood
        Me.tabNews.Controls.Add(Me.WebBrowser1)
        Me.tabNews.Location = New System.Drawing.Point(4, 40)
        Me.tabNews.Name = "tabNews"
        Me.tabNews.Padding = New System.Windows.Forms.Padding(3)
        Me.tabNews.Size = New System.Drawing.Size(712, 402)
        Me.tabNews.TabIndex = 11
        Me.tabNews.Text = "חדשות"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(706, 396)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.mathsite.example/he/news.html", System.UriKind.Absolute)
        '
        'lblTop
        '
        Me.lblTop.AutoSize = True
        Me.lblTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblTop.Location = New System.Drawing.Point(553, 24)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(211, 37)
        Me.lblTop.TabIndex = 1
        Me.lblTop.Text = "כל-בו למתמטיקה"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(560, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "מאת יוסי לוי"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(365, 559)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(444, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "מוקדש באהבה לכל תלמידי שכבת י' 2007 (מחזור פ""ט) של הגימנסיה העברית בירושלים"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(52, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "סגור"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(514, 21)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(246, 53)
        Me.PictureBox8.TabIndex = 5
        Me.PictureBox8.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(166, 186)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "נקה"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(27, 157)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(133, 174)
        Me.TextBox2.TabIndex = 15
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(73, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "="
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(47, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(25, 20)
        Me.TextBox3.TabIndex = 8
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(104, 77)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(137, 20)
        Me.TextBox4.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.Location = New System.Drawing.Point(188, 105)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 16)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "n +"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(213, 103)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(28, 20)
        Me.TextBox5.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(159, 103)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(28, 20)
        Me.TextBox7.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.Location = New System.Drawing.Point(132, 104)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 16)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "n² + "
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(104, 103)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(28, 20)
        Me.TextBox8.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label23.Location = New System.Drawing.Point(30, 107)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 16)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "An+1 = An +"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label24.Location = New System.Drawing.Point(32, 82)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "a"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(166, 157)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "חשב"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnQuadCalc
        '
        Me.btnQuadCalc.Location = New System.Drawing.Point(213, 213)
        Me.btnQuadCalc.Name = "btnQuadCalc"
        Me.btnQuadCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnQuadCalc.TabIndex = 15
        Me.btnQuadCalc.Text = "חשב"
        Me.btnQuadCalc.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(177, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(177, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 13)
        Me.Label5.TabIndex = 14
        '
        'lblQuad
        '
        Me.lblQuad.AutoSize = True
        Me.lblQuad.Location = New System.Drawing.Point(176, 39)
        Me.lblQuad.Name = "lblQuad"
        Me.lblQuad.Size = New System.Drawing.Size(0, 13)
        Me.lblQuad.TabIndex = 14
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton4)
        Me.GroupBox9.Controls.Add(Me.RadioButton3)
        Me.GroupBox9.Controls.Add(Me.radSt)
        Me.GroupBox9.Controls.Add(Me.radGt)
        Me.GroupBox9.Location = New System.Drawing.Point(52, 123)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(46, 114)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 89)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "<="
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 66)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = ">="
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'radSt
        '
        Me.radSt.AutoSize = True
        Me.radSt.Location = New System.Drawing.Point(6, 42)
        Me.radSt.Name = "radSt"
        Me.radSt.Size = New System.Drawing.Size(31, 17)
        Me.radSt.TabIndex = 0
        Me.radSt.TabStop = True
        Me.radSt.Text = "<"
        Me.radSt.UseVisualStyleBackColor = True
        '
        'radGt
        '
        Me.radGt.AutoSize = True
        Me.radGt.Location = New System.Drawing.Point(6, 19)
        Me.radGt.Name = "radGt"
        Me.radGt.Size = New System.Drawing.Size(31, 17)
        Me.radGt.TabIndex = 0
        Me.radGt.TabStop = True
        Me.radGt.Text = ">"
        Me.radGt.UseVisualStyleBackColor = True
        '
        'txtC2
        '
        Me.txtC2.Location = New System.Drawing.Point(54, 91)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(44, 20)
        Me.txtC2.TabIndex = 4
        '
        'txtA2
        '
        Me.txtA2.Location = New System.Drawing.Point(54, 39)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(44, 20)
        Me.txtA2.TabIndex = 2
        '
        'txtB2
        '
        Me.txtB2.Location = New System.Drawing.Point(54, 65)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(44, 20)
        Me.txtB2.TabIndex = 3
        '
        'lblC2
        '
        Me.lblC2.AutoSize = True
        Me.lblC2.Location = New System.Drawing.Point(20, 96)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(13, 13)
        Me.lblC2.TabIndex = 12
        Me.lblC2.Text = "c"
        '
        'lblB2
        '
        Me.lblB2.AutoSize = True
        Me.lblB2.Location = New System.Drawing.Point(20, 68)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(13, 13)
        Me.lblB2.TabIndex = 12
        Me.lblB2.Text = "b"
        '
        'lblA2
        '
        Me.lblA2.AutoSize = True
        Me.lblA2.Location = New System.Drawing.Point(20, 42)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(28, 13)
        Me.lblA2.TabIndex = 12
        Me.lblA2.Text = "a!=0"
        '
        'btnProgCalc1
        '
        Me.btnProgCalc1.Location = New System.Drawing.Point(166, 157)
        Me.btnProgCalc1.Name = "btnProgCalc1"
        Me.btnProgCalc1.Size = New System.Drawing.Size(75, 23)
        Me.btnProgCalc1.TabIndex = 2
        Me.btnProgCalc1.Text = "חשב"
        Me.btnProgCalc1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.Location = New System.Drawing.Point(132, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 16)
        Me.Label11.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.Location = New System.Drawing.Point(188, 105)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 16)
        Me.Label18.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(73, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 9
        '
        'btnProDel1
        '
        Me.btnProDel1.Location = New System.Drawing.Point(166, 186)
        Me.btnProDel1.Name = "btnProDel1"
        Me.btnProDel1.Size = New System.Drawing.Size(75, 23)
        Me.btnProDel1.TabIndex = 16
        Me.btnProDel1.Text = "נקה"
        Me.btnProDel1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 7000
        '
        'lblLinaerExp
        '
        Me.lblLinaerExp.AutoSize = True
        Me.lblLinaerExp.Location = New System.Drawing.Point(384, 38)
        Me.lblLinaerExp.Name = "lblLinaerExp"
        Me.lblLinaerExp.Size = New System.Drawing.Size(322, 39)
        Me.lblLinaerExp.TabIndex = 14
        Me.lblLinaerExp.Text = "שים לב:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1)ניתן לפתור רק משוואות לינאריות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2)אין לה" & _
            "קליד לחלון את המשתנים אלא רק את המקדמים שלהם"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(821, 581)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTop)
        Me.Controls.Add(Me.tabGeneralProg)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "כל בו למתמטיקה"
        Me.tabGeneralProg.ResumeLayout(False)
        Me.tabQuad.ResumeLayout(False)
        Me.tabQuad.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuad6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuad5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuad2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuad4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuad3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuad1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpQuadResults.ResumeLayout(False)
        Me.grpQuadResults.PerformLayout()
        Me.tabLinear.ResumeLayout(False)
        Me.tabLinear.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.picMatEq2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMatEq3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProg.ResumeLayout(False)
        Me.tabProg.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.grpVars.ResumeLayout(False)
        Me.grpVars.PerformLayout()
        Me.grpType.ResumeLayout(False)
        Me.grpType.PerformLayout()
        Me.grpProResults.ResumeLayout(False)
        Me.grpProResults.PerformLayout()
        Me.tabGenProg.ResumeLayout(False)
        Me.tabGenProg.PerformLayout()
        Me.tabCircle.ResumeLayout(False)
        Me.tabCircle.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabUnEquation.ResumeLayout(False)
        Me.tabUnEquation.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.tabStat.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTriAngle.ResumeLayout(False)
        Me.tabTriAngle.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGame.ResumeLayout(False)
        Me.tabGame.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabAbout.ResumeLayout(False)
        Me.tabAbout.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNews.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
