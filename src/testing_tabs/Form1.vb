' A Windows Forms calculator in which each button reads its own pair of text boxes, computes one
' result and shows it in its own label.
Namespace testing_tabs
Public Class Form1

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub
    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        'if they click this command button the project will end.
        Application.Exit()
    End Sub
    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        Dim iBase As Decimal

        ' An empty exponent box falls back to Power's default exponent of 2, so a base of 5 shows
        ' 25.
        If txtPower.Text <> "" Then
            iBase = Power(CInt(Convert.ToInt64(txtBase.Text)), CInt(Convert.ToInt64(txtPower.Text)))
        Else
            iBase = Power(CInt(Convert.ToInt64(txtBase.Text)))
        End If
        lblOutput.Text = Convert.ToInt64(iBase)

    End Sub
    Function Power(ByVal base As Int32, Optional ByVal exponent As Int32 = 2) As Integer
        Dim i As Decimal
        Dim result As Decimal = 1
        ' A zero or negative exponent skips the loop and returns 1. A base of 2 with exponent 3
        ' multiplies 1 by 2 three times, giving 8.
        For i = 1 To exponent
            result = result * base
        Next
        ' CInt throws OverflowException when the product falls outside Int32 range.
        Return CInt(result)
    End Function

    Private Sub cmdsubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsubtract.Click
        Dim dAnswer As Decimal
        ' CDec throws on blank or non-numeric text, so the subtraction never runs.
        Dim dfirst As Decimal = CDec(txtfirst.Text)
        Dim dsecond As Decimal = CDec(txtsecond.Text)

        dAnswer = dfirst - dsecond
        lblAnswer.Text = CStr(dAnswer)

    End Sub
    Private Sub cmddivision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddivision.Click
        Dim dAn As Decimal
        Dim dfirst1 As Decimal = CDec(txtone1.Text)
        Dim dsecond2 As Decimal = CDec(txttwo2.Text)

        ' A zero divisor throws DivideByZeroException.
        dAn = dfirst1 / dsecond2
        lblAn.Text = CStr(dAn)

    End Sub

    Private Sub cmdadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdadd.Click
        Dim ds As Decimal
        ds = CDec(txto.Text)
        Dim dp As Decimal
        Dim dsecond As Decimal
        dsecond = CDec(txtt.Text)
        dp = ds + dsecond
        lblas.Text = CStr(dp)

    End Sub

End Class
End Namespace
