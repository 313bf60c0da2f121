Namespace testing_tabs
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents lblmath As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblwelcome As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblOutput As System.Windows.Forms.Label
    Friend WithEvents cmdCalculate As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPower As System.Windows.Forms.TextBox
    Friend WithEvents txtBase As System.Windows.Forms.TextBox
    Friend WithEvents lblpower As System.Windows.Forms.Label
    Friend WithEvents lblbase As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents cmdsubtract As System.Windows.Forms.Button
    Friend WithEvents lblsymbol As System.Windows.Forms.Label
    Friend WithEvents txtsecond As System.Windows.Forms.TextBox
    Friend WithEvents txtfirst As System.Windows.Forms.TextBox
    Friend WithEvents lblsecond As System.Windows.Forms.Label
    Friend WithEvents lblOne As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents lblAn As System.Windows.Forms.Label
    Friend WithEvents cmddivision As System.Windows.Forms.Button
    Friend WithEvents lbldivide As System.Windows.Forms.Label
    Friend WithEvents txttwo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtone1 As System.Windows.Forms.TextBox
    Friend WithEvents lbltwo2 As System.Windows.Forms.Label
    Friend WithEvents lblone1 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents lblf As System.Windows.Forms.Label
    Friend WithEvents lbls As System.Windows.Forms.Label
    Friend WithEvents txto As System.Windows.Forms.TextBox
    Friend WithEvents txtt As System.Windows.Forms.TextBox
    Friend WithEvents lblp As System.Windows.Forms.Label
    Friend WithEvents cmdadd As System.Windows.Forms.Button
    Friend WithEvents lblas As System.Windows.Forms.Label

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.cmdexit = New System.Windows.Forms.Button
        Me.lblmath = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblwelcome = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lblOutput = New System.Windows.Forms.Label
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPower = New System.Windows.Forms.TextBox
        Me.txtBase = New System.Windows.Forms.TextBox
        Me.lblpower = New System.Windows.Forms.Label
        Me.lblbase = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lblAnswer = New System.Windows.Forms.Label
        Me.cmdsubtract = New System.Windows.Forms.Button
        Me.lblsymbol = New System.Windows.Forms.Label
        Me.txtsecond = New System.Windows.Forms.TextBox
        Me.txtfirst = New System.Windows.Forms.TextBox
        Me.lblsecond = New System.Windows.Forms.Label
        Me.lblOne = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lblAn = New System.Windows.Forms.Label
        Me.cmddivision = New System.Windows.Forms.Button
        Me.lbldivide = New System.Windows.Forms.Label
        Me.txttwo2 = New System.Windows.Forms.TextBox
        Me.txtone1 = New System.Windows.Forms.TextBox
        Me.lbltwo2 = New System.Windows.Forms.Label
        Me.lblone1 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.lblas = New System.Windows.Forms.Label
        Me.cmdadd = New System.Windows.Forms.Button
        Me.lblp = New System.Windows.Forms.Label
        Me.txtt = New System.Windows.Forms.TextBox
        Me.txto = New System.Windows.Forms.TextBox
        Me.lbls = New System.Windows.Forms.Label
        Me.lblf = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdexit
        '
        Me.cmdexit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdexit.Location = New System.Drawing.Point(120, 296)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(352, 40)
        Me.cmdexit.TabIndex = 1
        Me.cmdexit.Text = "End Math 4 Everyone "
        '
        'lblmath
        '
        Me.lblmath.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmath.Location = New System.Drawing.Point(80, 8)
        Me.lblmath.Name = "lblmath"
        Me.lblmath.Size = New System.Drawing.Size(416, 32)
        Me.lblmath.TabIndex = 2
        Me.lblmath.Text = "Math 4 Everyone"
        Me.lblmath.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblwelcome)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(520, 206)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "First Page"
        '
        'lblwelcome
        '
        Me.lblwelcome.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwelcome.Location = New System.Drawing.Point(0, 0)
        Me.lblwelcome.Name = "lblwelcome"
        Me.lblwelcome.Size = New System.Drawing.Size(520, 208)
        Me.lblwelcome.TabIndex = 0
        Me.lblwelcome.Text = "Welcome To Math 4 Everyone"
        Me.lblwelcome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblOutput)
        Me.TabPage2.Controls.Add(Me.cmdCalculate)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(520, 206)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Base Power"
        '
        'lblOutput
        '
        Me.lblOutput.Location = New System.Drawing.Point(288, 144)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(104, 40)
        Me.lblOutput.TabIndex = 2
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculate.Location = New System.Drawing.Point(64, 136)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(168, 48)
        Me.cmdCalculate.TabIndex = 1
        Me.cmdCalculate.Text = "Calculate Base/Power"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPower)
        Me.GroupBox1.Controls.Add(Me.txtBase)
        Me.GroupBox1.Controls.Add(Me.lblpower)
        Me.GroupBox1.Controls.Add(Me.lblbase)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 112)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'txtPower
        '
        Me.txtPower.Location = New System.Drawing.Point(296, 56)
        Me.txtPower.Name = "txtPower"
        Me.txtPower.Size = New System.Drawing.Size(56, 26)
        Me.txtPower.TabIndex = 3
        Me.txtPower.Text = ""
        '
        'txtBase
        '
        Me.txtBase.Location = New System.Drawing.Point(96, 56)
        Me.txtBase.Name = "txtBase"
        Me.txtBase.Size = New System.Drawing.Size(56, 26)
        Me.txtBase.TabIndex = 2
        Me.txtBase.Text = ""
        '
        'lblpower
        '
        Me.lblpower.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpower.Location = New System.Drawing.Point(248, 16)
        Me.lblpower.Name = "lblpower"
        Me.lblpower.Size = New System.Drawing.Size(128, 24)
        Me.lblpower.TabIndex = 1
        Me.lblpower.Text = "Power"
        Me.lblpower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbase
        '
        Me.lblbase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbase.Location = New System.Drawing.Point(56, 16)
        Me.lblbase.Name = "lblbase"
        Me.lblbase.Size = New System.Drawing.Size(128, 24)
        Me.lblbase.TabIndex = 0
        Me.lblbase.Text = "Base"
        Me.lblbase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblAnswer)
        Me.TabPage3.Controls.Add(Me.cmdsubtract)
        Me.TabPage3.Controls.Add(Me.lblsymbol)
        Me.TabPage3.Controls.Add(Me.txtsecond)
        Me.TabPage3.Controls.Add(Me.txtfirst)
        Me.TabPage3.Controls.Add(Me.lblsecond)
        Me.TabPage3.Controls.Add(Me.lblOne)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(520, 206)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Subtraction"
        '
        'lblAnswer
        '
        Me.lblAnswer.Location = New System.Drawing.Point(312, 120)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(120, 32)
        Me.lblAnswer.TabIndex = 6
        '
        'cmdsubtract
        '
        Me.cmdsubtract.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsubtract.Location = New System.Drawing.Point(120, 112)
        Me.cmdsubtract.Name = "cmdsubtract"
        Me.cmdsubtract.Size = New System.Drawing.Size(128, 48)
        Me.cmdsubtract.TabIndex = 5
        Me.cmdsubtract.Text = "Subtract"
        '
        'lblsymbol
        '
        Me.lblsymbol.Location = New System.Drawing.Point(216, 56)
        Me.lblsymbol.Name = "lblsymbol"
        Me.lblsymbol.Size = New System.Drawing.Size(40, 24)
        Me.lblsymbol.TabIndex = 4
        Me.lblsymbol.Text = "--------"
        '
        'txtsecond
        '
        Me.txtsecond.Location = New System.Drawing.Point(320, 56)
        Me.txtsecond.Name = "txtsecond"
        Me.txtsecond.Size = New System.Drawing.Size(88, 26)
        Me.txtsecond.TabIndex = 3
        Me.txtsecond.Text = ""
        '
        'txtfirst
        '
        Me.txtfirst.Location = New System.Drawing.Point(88, 56)
        Me.txtfirst.Name = "txtfirst"
        Me.txtfirst.Size = New System.Drawing.Size(88, 26)
        Me.txtfirst.TabIndex = 2
        Me.txtfirst.Text = ""
        '
        'lblsecond
        '
        Me.lblsecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecond.Location = New System.Drawing.Point(280, 16)
        Me.lblsecond.Name = "lblsecond"
        Me.lblsecond.Size = New System.Drawing.Size(144, 32)
        Me.lblsecond.TabIndex = 1
        Me.lblsecond.Text = "Second Number"
        Me.lblsecond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOne
        '
        Me.lblOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOne.Location = New System.Drawing.Point(56, 16)
        Me.lblOne.Name = "lblOne"
        Me.lblOne.Size = New System.Drawing.Size(144, 32)
        Me.lblOne.TabIndex = 0
        Me.lblOne.Text = "First Number"
        Me.lblOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lblAn)
        Me.TabPage4.Controls.Add(Me.cmddivision)
        Me.TabPage4.Controls.Add(Me.lbldivide)
        Me.TabPage4.Controls.Add(Me.txttwo2)
        Me.TabPage4.Controls.Add(Me.txtone1)
        Me.TabPage4.Controls.Add(Me.lbltwo2)
        Me.TabPage4.Controls.Add(Me.lblone1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(520, 206)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Division"
        '
        'lblAn
        '
        Me.lblAn.Location = New System.Drawing.Point(288, 104)
        Me.lblAn.Name = "lblAn"
        Me.lblAn.Size = New System.Drawing.Size(112, 48)
        Me.lblAn.TabIndex = 6
        '
        'cmddivision
        '
        Me.cmddivision.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmddivision.Location = New System.Drawing.Point(80, 104)
        Me.cmddivision.Name = "cmddivision"
        Me.cmddivision.Size = New System.Drawing.Size(144, 48)
        Me.cmddivision.TabIndex = 5
        Me.cmddivision.Text = "Division"
        '
        'lbldivide
        '
        Me.lbldivide.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldivide.Location = New System.Drawing.Point(176, 40)
        Me.lbldivide.Name = "lbldivide"
        Me.lbldivide.Size = New System.Drawing.Size(88, 24)
        Me.lbldivide.TabIndex = 4
        Me.lbldivide.Text = "Divided By"
        '
        'txttwo2
        '
        Me.txttwo2.Location = New System.Drawing.Point(304, 40)
        Me.txttwo2.Name = "txttwo2"
        Me.txttwo2.Size = New System.Drawing.Size(72, 26)
        Me.txttwo2.TabIndex = 3
        Me.txttwo2.Text = ""
        '
        'txtone1
        '
        Me.txtone1.Location = New System.Drawing.Point(64, 40)
        Me.txtone1.Name = "txtone1"
        Me.txtone1.Size = New System.Drawing.Size(72, 26)
        Me.txtone1.TabIndex = 2
        Me.txtone1.Text = ""
        '
        'lbltwo2
        '
        Me.lbltwo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltwo2.Location = New System.Drawing.Point(272, 8)
        Me.lbltwo2.Name = "lbltwo2"
        Me.lbltwo2.Size = New System.Drawing.Size(128, 24)
        Me.lbltwo2.TabIndex = 1
        Me.lbltwo2.Text = "Second Number"
        Me.lbltwo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblone1
        '
        Me.lblone1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblone1.Location = New System.Drawing.Point(40, 8)
        Me.lblone1.Name = "lblone1"
        Me.lblone1.Size = New System.Drawing.Size(112, 24)
        Me.lblone1.TabIndex = 0
        Me.lblone1.Text = "First Number"
        Me.lblone1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.lblas)
        Me.TabPage7.Controls.Add(Me.cmdadd)
        Me.TabPage7.Controls.Add(Me.lblp)
        Me.TabPage7.Controls.Add(Me.txtt)
        Me.TabPage7.Controls.Add(Me.txto)
        Me.TabPage7.Controls.Add(Me.lbls)
        Me.TabPage7.Controls.Add(Me.lblf)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(520, 206)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Adding"
        '
        'lblas
        '
        Me.lblas.Location = New System.Drawing.Point(272, 104)
        Me.lblas.Name = "lblas"
        Me.lblas.Size = New System.Drawing.Size(112, 48)
        Me.lblas.TabIndex = 11
        '
        'cmdadd
        '
        Me.cmdadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdadd.Location = New System.Drawing.Point(72, 104)
        Me.cmdadd.Name = "cmdadd"
        Me.cmdadd.Size = New System.Drawing.Size(144, 48)
        Me.cmdadd.TabIndex = 10
        Me.cmdadd.Text = "Addition"
        '
        'lblp
        '
        Me.lblp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp.Location = New System.Drawing.Point(208, 48)
        Me.lblp.Name = "lblp"
        Me.lblp.Size = New System.Drawing.Size(72, 24)
        Me.lblp.TabIndex = 9
        Me.lblp.Text = "Plus"
        '
        'txtt
        '
        Me.txtt.Location = New System.Drawing.Point(336, 48)
        Me.txtt.Name = "txtt"
        Me.txtt.Size = New System.Drawing.Size(72, 26)
        Me.txtt.TabIndex = 5
        Me.txtt.Text = ""
        '
        'txto
        '
        Me.txto.Location = New System.Drawing.Point(72, 48)
        Me.txto.Name = "txto"
        Me.txto.Size = New System.Drawing.Size(72, 26)
        Me.txto.TabIndex = 4
        Me.txto.Text = ""
        '
        'lbls
        '
        Me.lbls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbls.Location = New System.Drawing.Point(304, 16)
        Me.lbls.Name = "lbls"
        Me.lbls.Size = New System.Drawing.Size(128, 24)
        Me.lbls.TabIndex = 3
        Me.lbls.Text = "Second Number"
        Me.lbls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblf
        '
        Me.lblf.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblf.Location = New System.Drawing.Point(48, 16)
        Me.lblf.Name = "lblf"
        Me.lblf.Size = New System.Drawing.Size(112, 24)
        Me.lblf.TabIndex = 2
        Me.lblf.Text = "First Number"
        Me.lblf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(59, 18)
        Me.TabControl1.Location = New System.Drawing.Point(16, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(528, 232)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Tag = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(560, 342)
        Me.Controls.Add(Me.lblmath)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Math 4 Everyone"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
