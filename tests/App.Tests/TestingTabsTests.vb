''' <summary>
''' testing_tabs.Form1: each tab's button works on its own two boxes.
''' </summary>
Public Class TestingTabsTests
    ''' <summary>
    ''' This form has no trial check in Load, so it is created directly, a new one for each test.
    ''' </summary>
    Private ReadOnly form As New testing_tabs.Form1()

    <Fact>
    Public Sub PowerAndSquareWhenThePowerIsEmpty()
        ' 3⁴ = 81; with the power empty the base is squared, 3² = 9.
        form.txtBase.Text = "3"
        form.txtPower.Text = "4"
        Click(form.cmdCalculate)
        Assert.Equal("81", form.lblOutput.Text)
        form.txtPower.Text = ""
        Click(form.cmdCalculate)
        Assert.Equal("9", form.lblOutput.Text)
    End Sub

    <Fact>
    Public Sub Subtraction()
        form.txtfirst.Text = "10"
        form.txtsecond.Text = "4.5"
        Click(form.cmdsubtract)
        ' 10 - 4.5 = 5.5, so decimal input is parsed.
        Assert.Equal("5.5", form.lblAnswer.Text)
    End Sub

    <Fact>
    Public Sub Division()
        form.txtone1.Text = "7"
        form.txttwo2.Text = "2"
        Click(form.cmddivision)
        ' 7 / 2 gives 3.5, so the division is not integer division.
        Assert.Equal("3.5", form.lblAn.Text)
    End Sub

    <Fact>
    Public Sub Addition()
        form.txto.Text = "1.5"
        form.txtt.Text = "2"
        Click(form.cmdadd)
        Assert.Equal("3.5", form.lblas.Text)
    End Sub
End Class
