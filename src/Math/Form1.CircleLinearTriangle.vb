' Computes circle, quadratic-inequality, linear-system and right-triangle values for a Windows
' Forms math calculator, reading text boxes and input dialogs and writing rounded results to
' labels or message boxes. The handlers share form-level numeric fields such as rad, area, pi and
' the tri values. Those fields are assigned from text by implicit conversion, so each handler
' recomputes them from scratch before using them. Input is checked with IsNumeric before
' conversion, and a failed check shows a message and leaves earlier results on screen. The clear
' buttons reset only labels and text boxes, because the linear-system and triangle calculations
' rebuild their own state on every click.
Imports System.Math
Namespace Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Circle"

#Region "Radio Buttons"
    ''' <summary>
    ''' CheckedChanged fires both when the button is checked and when it is cleared, so this handler
    ''' also runs as the user switches to another option. It treats txtVar as the diameter: 10 gives
    ''' rad 5, area 25·pi and circumference 10·pi, each shown to three decimals.
    ''' </summary>
    Private Sub radDia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDia.CheckedChanged 'Diameter Definition
        If IsNumeric(txtVar.Text) = False Then
            lblCirError.ForeColor = Color.Red
            lblCirError.Text = "אנא בדוק את הנתונים" & vbCrLf & "הערכים לא חוקיים"
            Exit Sub
        Else
            lblCirError.ForeColor = Color.Black
            lblCirError.Text = ""
        End If
        ' The text converts implicitly to a number, and the IsNumeric check above keeps that
        ' conversion from throwing.
        var = txtVar.Text
        dia = var
        rad = dia / 2
        area = pi * rad ^ 2
        cir = 2 * pi * rad
        lblRad.Text = Round(rad, 3)
        lblDia.Text = Round(dia, 3)
        lblArea.Text = Round(area, 3)
        lblCir.Text = Round(cir, 3)
    End Sub

    ''' <summary>
    ''' Treats txtVar as the area and inverts area = pi·r², so an area of 25·pi gives rad 5 and dia
    ''' 10.
    ''' </summary>
    Private Sub radArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radArea.CheckedChanged 'Area definition
        If IsNumeric(txtVar.Text) = False Then
            lblCirError.ForeColor = Color.Red
            lblCirError.Text = "אנא בדוק את הנתונים" & vbCrLf & "הערכים לא חוקיים"
            Exit Sub
        Else
            lblCirError.ForeColor = Color.Black
            lblCirError.Text = ""
        End If
        var = txtVar.Text
        area = var
        rad = Sqrt(area / pi)
        dia = rad * 2
        cir = 2 * pi * rad
        lblRad.Text = Round(rad, 3)
        lblDia.Text = Round(dia, 3)
        lblArea.Text = Round(area, 3)
        lblCir.Text = Round(cir, 3)
    End Sub

    ''' <summary>
    ''' Treats txtVar as the circumference, with r = C/(2·pi), so 10·pi gives rad 5 and area 25·pi.
    ''' </summary>
    Private Sub radCir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCir.CheckedChanged 'Circumference definition
        If IsNumeric(txtVar.Text) = False Then
            lblCirError.ForeColor = Color.Red
            lblCirError.Text = "אנא בדוק את הנתונים" & vbCrLf & "הערכים לא חוקיים"
            Exit Sub
        Else
            lblCirError.ForeColor = Color.Black
            lblCirError.Text = ""
        End If
        var = txtVar.Text
        cir = var
        rad = cir / (2 * pi)
        area = pi * rad ^ 2
        dia = rad * 2
        lblRad.Text = Round(rad, 3)
        lblDia.Text = Round(dia, 3)
        lblArea.Text = Round(area, 3)
        lblCir.Text = Round(cir, 3)
    End Sub
#End Region
#End Region

#Region "Calculation Option Buttons"
    ''' <summary>
    ''' Applies the quadratic formula to a·x²+b·x+c and shows both roots. It then reports where the
    ''' expression is above zero (radGt) or below zero (radSt). For a=1, b=-3, c=2 it gets det=1 and
    ''' roots 2 and 1, and radGt shows x&gt;2 and x&lt;1.
    ''' </summary>
    Private Sub btnQuadCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If IsNumeric(txtA2.Text) = False Or IsNumeric(txtB2.Text) = False Or IsNumeric(txtC2.Text) = False Then
            MsgBox("הערך לא חוקי")
            Exit Sub
        End If
        a = txtA2.Text
        b = txtB2.Text
        c = txtC2.Text
        ' det is the discriminant, and its sign picks the branch below: positive means two
        ' distinct roots, zero means one double root.
        det = b ^ 2 - 4 * a * c
        ergebnis1 = Round((-b + Sqrt(det)) / (2 * a), 3)
        ergebnis2 = Round((-b - Sqrt(det)) / (2 * a), 3)
        MsgBox(ergebnis1)
        MsgBox(ergebnis2)

        If radGt.Checked = True Then

            ' With a>0 the parabola opens upward, so it is above zero outside the roots; with a<0
            ' it is above zero only between them.
            If det > 0 Then
                If a > 0 Then
                    MsgBox("x>" & Max(ergebnis1, ergebnis2) & vbCrLf & "x<" & Min(ergebnis1, ergebnis2))
                Else
                    MsgBox(Min(ergebnis1, ergebnis2) & "< x <" & Max(ergebnis1, ergebnis2))
                End If
            ElseIf det = 0 Then
                ' For a double root with a>0 the expression is positive everywhere except at the
                ' root, hence "x!=" root; with a<0 it is never above zero, so the other message
                ' applies.
                If a > 0 Then
                    MsgBox("x!=" & ergebnis1)
                Else
                    MsgBox("לא יכול להיות")
                End If
            End If
        ElseIf radSt.Checked = True Then
            ' Mirrors the radGt branch: below zero lies between the roots when a>0 and outside
            ' them when a<0. Only det>0 is handled here.
            If det > 0 Then
                If a > 0 Then
                    MsgBox(Min(ergebnis1, ergebnis2) & "< x <" & Max(ergebnis1, ergebnis2))
                Else
                    MsgBox("x>" & Max(ergebnis1, ergebnis2) & vbCrLf & "x<" & Min(ergebnis1, ergebnis2))
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Solves a 2×2 or 3×3 linear system by Cramer's rule. Each unknown's numerator is a
    ''' determinant in which the answer column replaces that unknown's coefficient column. The
    ''' denominator is the coefficient determinant, held in arrNum(4).
    ''' </summary>
    Private Sub btnMatCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatClac.Click
        tmpNum = "nada"
        If radMat2.Checked = True Then
            m = 2
        Else
            m = 3
        End If
        ' Arrays are declared by upper bound, so indices 1..m are used and slot 0 stays unused;
        ' arrNum(4) exists for both sizes.
        Dim arrKoef(m, m) As Double
        Dim arrSol(m + 1) As Double
        Dim arrNum(m + 2) As Double
        If m = 2 Then
            For i = 1 To m
                For j = 1 To m
                    ' The prompt repeats until IsNumeric passes, so no non-number is stored.
                    ' Cancelling returns an empty string, which fails IsNumeric and prompts again.
                    tmpNum = InputBox("הכנס את מקדם המשתנה ה-" & j & vbCrLf & "במשוואה ה-" & i)
                    Do Until IsNumeric(tmpNum) = True
                        tmpNum = InputBox("הכנס שוב את מקדם המשתנה ה-" & j & vbCrLf & "במשוואה ה-" & i)
                    Loop
                    arrKoef(i, j) = tmpNum
                Next
                tmpNum = InputBox("הכנס את התשובה של המשוואה ה-" & i)
                Do Until IsNumeric(tmpNum) = True
                    tmpNum = InputBox("הכנס שוב את התשובה של המשוואה ה-" & i)
                Loop
                arrSol(i) = tmpNum
            Next
            ' Worked example: x+y=3 and x-y=1 give arrNum(4)=1·(-1)-1·1=-2,
            ' arrNum(1)=3·(-1)-1·1=-4 and arrNum(2)=1·1-3·1=-2, so x=2 and y=1.
            arrNum(1) = arrSol(1) * arrKoef(2, 2) - arrSol(2) * arrKoef(1, 2)
            arrNum(2) = arrSol(2) * arrKoef(1, 1) - arrSol(1) * arrKoef(2, 1)
            arrNum(4) = arrKoef(1, 1) * arrKoef(2, 2) - arrKoef(1, 2) * arrKoef(2, 1)

        End If
        If m = 3 Then
            For i = 1 To m
                For j = 1 To m
                    tmpNum = InputBox("הכנס את מקדם המשתנה ה-" & j & vbCrLf & "במשוואה ה-" & i)
                    Do Until IsNumeric(tmpNum) = True
                        tmpNum = InputBox("הכנס שוב את מקדם המשתנה ה-" & j & vbCrLf & "במשוואה ה-" & i)
                    Loop
                    arrKoef(i, j) = tmpNum
                Next
                tmpNum = InputBox("הכנס את התשובה של המשוואה ה-" & i)
                Do Until IsNumeric(tmpNum) = True
                    tmpNum = InputBox("הכנס שוב את התשובה של המשוואה ה-" & i)
                Loop
                arrSol(i) = tmpNum
            Next
            ' Sarrus' rule, with the solution column in place of column 1. The next two rows
            ' replace columns 2 and 3 the same way.
            arrNum(1) = (arrSol(1) * arrKoef(2, 2) * arrKoef(3, 3) + arrKoef(1, 2) * arrKoef(2, 3) * arrSol(3) + arrKoef(1, 3) * arrSol(2) * arrKoef(3, 2)) _
                         - (arrKoef(1, 3) * arrKoef(2, 2) * arrSol(3) + arrKoef(1, 2) * arrSol(2) * arrKoef(3, 3) + arrSol(1) * arrKoef(2, 3) * arrKoef(3, 2))
            arrNum(2) = (arrKoef(1, 1) * arrSol(2) * arrKoef(3, 3) + arrSol(1) * arrKoef(2, 3) * arrKoef(3, 1) + arrKoef(1, 3) * arrKoef(2, 1) * arrSol(3)) _
                        - (arrKoef(1, 3) * arrSol(2) * arrKoef(3, 1) + arrSol(1) * arrKoef(2, 1) * arrKoef(3, 3) + arrKoef(1, 1) * arrKoef(2, 3) * arrSol(3))
            arrNum(3) = (arrKoef(1, 1) * arrKoef(2, 2) * arrSol(3) + arrKoef(1, 2) * arrSol(2) * arrKoef(3, 1) + arrSol(1) * arrKoef(2, 1) * arrKoef(3, 2)) _
                        - (arrSol(1) * arrKoef(2, 2) * arrKoef(3, 1) + arrKoef(1, 2) * arrKoef(2, 1) * arrSol(3) + arrKoef(1, 1) * arrSol(2) * arrKoef(3, 2))
            ' arrNum(4) is the coefficient determinant by Sarrus' rule. The values are Doubles, so
            ' a zero determinant makes the divisions below yield infinity or NaN instead of
            ' raising an exception.
            arrNum(4) = (arrKoef(1, 1) * arrKoef(2, 2) * arrKoef(3, 3) + arrKoef(1, 2) * arrKoef(2, 3) * arrKoef(3, 1) + arrKoef(1, 3) * arrKoef(2, 1) * arrKoef(3, 2)) _
                        - (arrKoef(1, 3) * arrKoef(2, 2) * arrKoef(3, 1) + arrKoef(1, 2) * arrKoef(2, 1) * arrKoef(3, 3) + arrKoef(1, 1) * arrKoef(2, 3) * arrKoef(3, 2))
        End If

        ' For two equations arrNum(3) stays 0, and radMat2_Checked hides its label.
        lblMatOut1.Text = "x= " & arrNum(1) / arrNum(4)
        lblMatOut2.Text = "y= " & arrNum(2) / arrNum(4)
        lblMatOut3.Text = "z= " & arrNum(3) / arrNum(4)

        ' Echoes the entered system back so the user can check the coefficients against the
        ' results.
        If m = 2 Then
            lblMatEq1.Text = arrKoef(1, 1) & "x + " & arrKoef(1, 2) & "y = " & arrSol(1)
            lblMatEq2.Text = arrKoef(2, 1) & "x + " & arrKoef(2, 2) & "y = " & arrSol(2)
        ElseIf m = 3 Then
            lblMatEq1.Text = arrKoef(1, 1) & "x + " & arrKoef(1, 2) & "y + " & arrKoef(1, 3) & "z = " & arrSol(1)
            lblMatEq2.Text = arrKoef(2, 1) & "x + " & arrKoef(2, 2) & "y + " & arrKoef(2, 3) & "z = " & arrSol(2)
            lblMatEq3.Text = arrKoef(3, 1) & "x + " & arrKoef(3, 2) & "y + " & arrKoef(3, 3) & "z = " & arrSol(3)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the displayed output; the arrays are local to btnMatCalc_Click and need no
    ''' reset.
    ''' </summary>
    Private Sub btnMatDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatDel.Click
        lblMatOut1.Text = ""
        lblMatOut2.Text = ""
        lblMatOut3.Text = ""
        lblMatEq1.Text = ""
        lblMatEq2.Text = ""
        lblMatEq3.Text = ""
    End Sub

#End Region

#Region "Other Events"

    ''' <summary>
    ''' Shows the third-equation labels and swaps which picture is visible; radMat2_Checked reverses
    ''' this.
    ''' </summary>
    Private Sub radMat3_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMat3.CheckedChanged
        lblMatEq3.Visible = True
        lblMatOut3.Visible = True
        picMatEq3.Visible = True
        picMatEq2.Visible = False
    End Sub

    Private Sub radMat2_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMat2.CheckedChanged
        lblMatOut3.Visible = False
        picMatEq3.Visible = False
        picMatEq2.Visible = True
        lblMatEq3.Visible = False
    End Sub


    ''' <summary>
    ''' Opens the page through the shell, which uses the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.programs-home.example/he/programs.html")
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    ''' <summary>
    ''' Empties every triangle output and input; the tri fields themselves are reset at the start of
    ''' btnTriCalc_Click instead.
    ''' </summary>
    Private Sub btnTriDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTriDel.Click
        lblTriOutAlpha.Text = ""
        lblTriOutBeta.Text = ""
        lblTriOutGamma.Text = ""
        lblTriOutA.Text = ""
        lblTriOutB.Text = ""
        lblTriOutC.Text = ""
        lblTriOutP.Text = ""
        lblTriOutQ.Text = ""
        lblTriOutH.Text = ""
        txtTriAlpha.Text = ""
        txtTriBeta.Text = ""
        txtTriGamma.Text = ""
        txtTriA.Text = ""
        txtTriB.Text = ""
        txtTriC.Text = ""
    End Sub

    ''' <summary>
    ''' Says so and returns False when a filled box holds no number. Empty boxes are left to the
    ''' caller, which counts them.
    ''' </summary>
    Private Function FilledBoxesAreNumbers(ByVal ParamArray boxes() As TextBox) As Boolean
        ' Stops at the first filled box that fails IsNumeric, so only one message appears.
        For Each box In boxes
            If box.Text <> "" And IsNumeric(box.Text) = False Then
                MsgBox("אנא הכנס ערכים חוקיים")
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Solves a right triangle with legs a and b, hypotenuse c, and acute angles alpha (opposite a)
    ''' and beta in degrees. It needs exactly two of the five inputs. It then derives the hypotenuse
    ''' segments p and q and the altitude h.
    ''' </summary>
    Private Sub btnTriCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTriCalc.Click
        'init
        triCount = 0
        triAlpha = 0
        triBeta = 0
        triGamma = 0
        triArea = 0
        triA = 0
        triB = 0
        triC = 0
        triP = 0
        triQ = 0
        triH = 0
        'setting count
        If Not txtTriA.Text = "" Then
            triCount += 1
        End If
        If Not txtTriB.Text = "" Then
            triCount += 1
        End If
        If Not txtTriC.Text = "" Then
            triCount += 1
        End If
        If Not txtTriAlpha.Text = "" Then
            triCount += 1
        End If
        If Not txtTriBeta.Text = "" Then
            triCount += 1
        End If
        If FilledBoxesAreNumbers(txtTriA, txtTriB, txtTriC, txtTriAlpha, txtTriBeta) = False Then Exit Sub
        'logic
        If txtTriAlpha.Text <> "" And txtTriBeta.Text <> "" Then
            counter = 0
            If txtTriA.Text <> "" Or txtTriB.Text <> "" Or txtTriC.Text <> "" Then
            Else
                MsgBox("ניצב אחד או היתר צריך להיות נתון")
                Exit Sub
            End If
        End If
        ' Because of the ElseIf, beta's limit is checked only when alpha's box is empty.
        If txtTriAlpha.Text <> "" Then
            triAlpha = txtTriAlpha.Text
            If triAlpha > 90 Then
                MsgBox("alphaלא יכול להיות יותר גדול מ90")
                Exit Sub
            End If
        ElseIf txtTriBeta.Text <> "" Then
            triBeta = txtTriBeta.Text
            If triBeta > 90 Then
                MsgBox("betaלא יכול להיות יותר גדול מ90")
                Exit Sub
            End If
        End If
        If triCount <> 2 Then
            MsgBox("אנא הכנס שני משתנים בלבד")
            Exit Sub
        End If
        ' The nine cases cover each pairing of one angle with one side, plus each pair of sides.
        ' In every case the other angle is 90 minus the given one. Degrees become radians through
        ' ·pi/180 before Tan and Cos, and Asin results are turned back into degrees.
        If txtTriAlpha.Text <> "" And txtTriBeta.Text = "" And txtTriA.Text <> "" And txtTriB.Text = "" And txtTriC.Text = "" Then '1
            triAlpha = txtTriAlpha.Text
            triA = txtTriA.Text
            triBeta = 90 - triAlpha
            ' Since tan(alpha)=a/b, b=a/tan(alpha); for example, alpha 45 with a 3 gives b 3 and c
            ' about 4.243.
            triB = triA / Tan(triAlpha * pi / 180)
            triC = Sqrt(triA ^ 2 + triB ^ 2)
        ElseIf txtTriAlpha.Text <> "" And txtTriBeta.Text = "" And txtTriA.Text = "" And txtTriB.Text <> "" And txtTriC.Text = "" Then '2
            triAlpha = txtTriAlpha.Text
            triB = txtTriB.Text
            triBeta = 90 - triAlpha
            triA = triB * Tan(triAlpha * pi / 180)
            triC = Sqrt(triA ^ 2 + triB ^ 2)
        ElseIf txtTriAlpha.Text <> "" And txtTriBeta.Text = "" And txtTriA.Text = "" And txtTriB.Text = "" And txtTriC.Text <> "" Then '3
            triAlpha = txtTriAlpha.Text
            triC = txtTriC.Text
            triBeta = 90 - triAlpha
            ' cos(beta)=a/c because side a is adjacent to beta; b then follows by Pythagoras.
            triA = triC * Cos(triBeta * pi / 180)
            triB = Sqrt(triC ^ 2 - triA ^ 2)
        ElseIf txtTriAlpha.Text = "" And txtTriBeta.Text <> "" And txtTriA.Text <> "" And txtTriB.Text = "" And txtTriC.Text = "" Then '4
            triBeta = txtTriBeta.Text
            triA = txtTriA.Text
            triAlpha = 90 - triBeta
            ' Uses the same formulas as case 1 once alpha has been derived from beta.
            triB = triA / Tan(triAlpha * pi / 180)
            triC = Sqrt(triA ^ 2 + triB ^ 2)
        ElseIf txtTriAlpha.Text = "" And txtTriBeta.Text <> "" And txtTriA.Text = "" And txtTriB.Text <> "" And txtTriC.Text = "" Then '5
            triBeta = txtTriBeta.Text
            triB = txtTriB.Text
            triAlpha = 90 - triBeta
            triA = triB * Tan(triAlpha * pi / 180)
            triC = Sqrt(triA ^ 2 + triB ^ 2)
        ElseIf txtTriAlpha.Text = "" And txtTriBeta.Text <> "" And txtTriA.Text = "" And txtTriB.Text = "" And txtTriC.Text <> "" Then '6
            triBeta = txtTriBeta.Text
            triC = txtTriC.Text
            triAlpha = 90 - triBeta
            triA = triC * Cos(triBeta * pi / 180)
            triB = Sqrt(triC ^ 2 - triA ^ 2)
        ElseIf txtTriAlpha.Text = "" And txtTriBeta.Text = "" And txtTriA.Text = "" And txtTriB.Text <> "" And txtTriC.Text <> "" Then '7
            triB = txtTriB.Text
            triC = txtTriC.Text
            ' Applies Pythagoras with c as the hypotenuse, then gets alpha from sin(alpha)=a/c.
            triA = Sqrt(triC ^ 2 - triB ^ 2)
            triAlpha = Asin(triA / triC) * 180 / pi
            triBeta = 90 - triAlpha
        ElseIf txtTriAlpha.Text = "" And txtTriBeta.Text = "" And txtTriA.Text <> "" And txtTriB.Text = "" And txtTriC.Text <> "" Then '8
            triA = txtTriA.Text
            triC = txtTriC.Text
            triB = Sqrt(triC ^ 2 - triA ^ 2)
            triAlpha = Asin(triA / triC) * 180 / pi
            triBeta = 90 - triAlpha
        ElseIf txtTriAlpha.Text = "" And txtTriBeta.Text = "" And txtTriA.Text <> "" And txtTriB.Text <> "" And txtTriC.Text = "" Then '9
            triA = txtTriA.Text
            triB = txtTriB.Text
            ' Worked example: a=3 and b=4 give c=5, alpha=asin(0.6)≈36.87° and beta≈53.13°.
            triC = Sqrt(triA ^ 2 + triB ^ 2)
            triAlpha = Asin(triA / triC) * 180 / pi
            triBeta = 90 - triAlpha
        End If
        ' p=a²/c and q=b²/c are the projections of the legs on the hypotenuse, and h=sqrt(p·q) is
        ' the altitude to it. For the 3-4-5 triangle, p=1.8, q=3.2 and h=2.4.
        triP = (triA ^ 2) / triC
        triQ = (triB ^ 2) / triC
        triH = Sqrt(triP * triQ)
        lblTriOutAlpha.Text = "alpha= " & Round(triAlpha, 3)
        lblTriOutBeta.Text = "beta= " & Round(triBeta, 3)
        lblTriOutA.Text = "a= " & Round(triA, 3)
        lblTriOutB.Text = "b= " & Round(triB, 3)
        lblTriOutC.Text = "c= " & Round(triC, 3)
        lblTriOutP.Text = "p= " & Round(triP, 3)
        lblTriOutQ.Text = "q= " & Round(triQ, 3)
        lblTriOutH.Text = "h= " & Round(triH, 3)
    End Sub

#End Region

End Class
End Namespace
