' Solves several school-maths tasks on one form. It finds the missing term of an arithmetic,
' geometric or infinite geometric series and its sum, multiplies branch probabilities, computes
' binomial coefficients and Bernoulli probabilities, runs a number-guessing game on a scroll bar,
' and finds circle, sector, arc and ring measures. Each handler reads its text boxes, converts
' them with CDbl and writes the results to labels. Values pass between handlers through form-level
' fields: the series terms, the factorial accumulators and the hidden game number. The guess
' handler needs a number drawn first, and the circle handlers rerun on every keystroke, so each
' must cope with the other boxes being empty or non-numeric.
Namespace Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' /* Calculator Stuff */


    Private Sub btnCalcProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcProg.Click

        ' When FilledBoxesAreNumbers returns False for the four series boxes, the handler exits
        ' before it counts boxes or changes any field.
        If FilledBoxesAreNumbers(txtA1, txtDQ, txtN, txtAN) = False Then Exit Sub

        ' counter ends as the number of non-empty series boxes, from 0 to 4. At least three are
        ' needed to solve for the remaining one.
        counter = 0

        If txtA1.Text <> "" Then
            counter = counter + 1
        End If
        If txtDQ.Text <> "" Then
            counter = counter + 1
        End If
        If txtN.Text <> "" Then
            counter = counter + 1
        End If
        If txtAN.Text <> "" Then
            counter = counter + 1
        End If

        ' With all four boxes filled, no radio button is changed below. The unknown already
        ' checked decides which value is recomputed, and its box is then ignored.
        If counter >= 3 Then

            ' The first empty box, tested in the order DQ, A1, N, AN, selects the unknown by
            ' checking its radio button. For example, with only N empty, radCalcN is checked.
            If txtDQ.Text = "" Then
                radCalcDQ.Checked = True
            ElseIf txtA1.Text = "" Then
                radCalcA1.Checked = True
            ElseIf txtN.Text = "" Then
                radCalcN.Checked = True
            ElseIf txtAN.Text = "" Then
                radCalcAN.Checked = True
            End If

            '//START seder**

            If radAri.Checked = True Then

                'single checks

                If radCalcA1.Checked = True Then

                    ' Each branch runs only when the three other boxes are filled, so the unknown
                    ' is never read from text. If the test fails, the fields keep their values
                    ' from an earlier click.
                    If txtDQ.Text <> "" And txtAN.Text <> "" And txtN.Text <> "" Then

                        AN = CDbl(txtAN.Text)
                        d = CDbl(txtDQ.Text)
                        n = CDbl(txtN.Text)
                        ' From an = a1 + (n-1)d. For example, an=20, n=5 and d=4 give a1 = 20 - 16
                        ' = 4.
                        a1 = AN - (n - 1) * d

                    End If

                ElseIf radCalcDQ.Checked = True Then

                    If txtA1.Text <> "" And txtAN.Text <> "" And txtN.Text <> "" Then

                        AN = CDbl(txtAN.Text)
                        a1 = CDbl(txtA1.Text)
                        n = CDbl(txtN.Text)
                        ' For example, a1=2, an=14 and n=4 give d = 12/3 = 4. With n=1 the Double
                        ' division is by zero and yields infinity or NaN instead of throwing.
                        d = (AN - a1) / (n - 1)

                    End If

                ElseIf radCalcN.Checked = True Then

                    If txtA1.Text <> "" And txtAN.Text <> "" And txtDQ.Text <> "" Then

                        AN = CDbl(txtAN.Text)
                        a1 = CDbl(txtA1.Text)
                        d = CDbl(txtDQ.Text)
                        ' For example, a1=3, an=15 and d=4 give n = 12/4 + 1 = 4. When an is not
                        ' reached exactly, n comes out fractional.
                        n = ((AN - a1) / d) + 1

                    End If

                ElseIf radCalcAN.Checked = True Then

                    If txtA1.Text <> "" And txtDQ.Text <> "" And txtN.Text <> "" Then

                        a1 = CDbl(txtA1.Text)
                        d = CDbl(txtDQ.Text)
                        n = CDbl(txtN.Text)
                        ' For example, a1=3, d=2 and n=5 give an=11. The sum below is then
                        ' 5/2·(3+11) = 35.
                        AN = a1 + (n - 1) * d

                    End If

                End If

                'sn**

                SN = (n / 2) * (a1 + AN)

            ElseIf radGeo.Checked = True Then

                ' The geometric branches mirror the arithmetic ones, with the DQ box holding the
                ' ratio q.
                If radCalcA1.Checked = True Then

                    If txtDQ.Text <> "" And txtAN.Text <> "" And txtN.Text <> "" Then

                        AN = CDbl(txtAN.Text)
                        q = CDbl(txtDQ.Text)
                        n = CDbl(txtN.Text)
                        ' From an = a1·q^(n-1). For example, an=48, q=2 and n=5 give a1 = 48/16 =
                        ' 3.
                        a1 = AN / (q ^ (n - 1))

                    End If

                ElseIf radCalcDQ.Checked = True Then

                    If txtA1.Text <> "" And txtAN.Text <> "" And txtN.Text <> "" Then

                        AN = CDbl(txtAN.Text)
                        a1 = CDbl(txtA1.Text)
                        n = CDbl(txtN.Text)
                        ' This is the (n-1)th root of AN/a1. For example, 48/3=16 and 16^(1/4)=2.
                        q = RealRoot(AN / a1, n - 1)

                    End If

                ElseIf radCalcN.Checked = True Then

                    If txtA1.Text <> "" And txtAN.Text <> "" And txtDQ.Text <> "" Then

                        AN = CDbl(txtAN.Text)
                        a1 = CDbl(txtA1.Text)
                        q = CDbl(txtDQ.Text)
                        ' n-1 is the logarithm of an/a1 to base q. For example, a1=3, an=48 and
                        ' q=2 give log 16 / log 2 + 1 = 5. A negative an/a1 or q makes Math.Log
                        ' return NaN.
                        n = System.Math.Log(AN / a1) / System.Math.Log(q) + 1

                    End If

                ElseIf radCalcAN.Checked = True Then

                    If txtA1.Text <> "" And txtDQ.Text <> "" And txtN.Text <> "" Then

                        a1 = CDbl(txtA1.Text)
                        q = CDbl(txtDQ.Text)
                        n = CDbl(txtN.Text)
                        ' For example, a1=3, q=2 and n=5 give an=48. The sum below is then
                        ' 3·(32-1)/(2-1) = 93.
                        AN = a1 * q ^ (n - 1)

                    End If

                End If

                'SN**

                ' A ratio of 1 repeats a1 n times.
                If q = 1 Then SN = n * a1 Else SN = a1 * (q ^ n - 1) / (q - 1)

            ElseIf radEndless.Checked = True Then

                ' An empty q box passes because q is then the unknown. OrElse stops at that first
                ' test, so CDbl never sees empty text.
                If txtDQ.Text = "" OrElse (CDbl(txtDQ.Text) < 1 And CDbl(txtDQ.Text) > -1) Then

                    If radCalcA1.Checked = True Then

                        If txtDQ.Text <> "" And txtAN.Text <> "" And txtN.Text <> "" Then

                            AN = CDbl(txtAN.Text)
                            q = CDbl(txtDQ.Text)
                            n = CDbl(txtN.Text)
                            a1 = AN / (q ^ (n - 1))

                        End If
                    ElseIf radCalcDQ.Checked = True Then

                        If txtA1.Text <> "" And txtAN.Text <> "" And txtN.Text <> "" Then

                            AN = CDbl(txtAN.Text)
                            a1 = CDbl(txtA1.Text)
                            n = CDbl(txtN.Text)
                            q = RealRoot(AN / a1, n - 1)

                        End If

                    ElseIf radCalcN.Checked = True Then

                        If txtA1.Text <> "" And txtAN.Text <> "" And txtDQ.Text <> "" Then

                            AN = CDbl(txtAN.Text)
                            a1 = CDbl(txtA1.Text)
                            q = CDbl(txtDQ.Text)
                            ' Here q lies strictly between -1 and 1, so Log(q) is negative for
                            ' positive q and NaN for q of 0 or less.
                            n = System.Math.Log(AN / a1) / System.Math.Log(q) + 1

                        End If
                    ElseIf radCalcAN.Checked = True Then

                        ' After any of these branches the total a1/(1-q) ignores n and an. For
                        ' example, a1=8 and q=0.5 give 16.
                        If txtA1.Text <> "" And txtDQ.Text <> "" And txtN.Text <> "" Then

                            a1 = CDbl(txtA1.Text)
                            q = CDbl(txtDQ.Text)
                            n = CDbl(txtN.Text)
                            AN = a1 * q ^ (n - 1)

                        End If

                    End If

                    'SN**

                    SN = a1 / (1 - q)

                Else

                    ' Nothing is computed in this case, but the output section below still writes
                    ' whatever the fields hold.
                    MsgBox("צריך להתקיים:-1 < q < 1")

                End If

            Else

                ' Reached when no series type is checked. The output labels below are still filled
                ' from the current field values.
                MsgBox("אנא בחר את סוג הסדרה")

            End If

            '//END seder**


            ' OUTPUT

            'output variables
            lblOutA1.Text = a1
            ' The DQ label shows d for an arithmetic series and q otherwise. Each Double is
            ' converted implicitly to text on assignment.
            If radAri.Checked = True Then

                lblOutDQ.Text = d

            ElseIf radGeo.Checked = True Or radEndless.Checked = True Then

                lblOutDQ.Text = q

            End If
            lblOutN.Text = n
            lblOutAN.Text = AN
            lblOutSN.Text = SN

        Else

            ' With fewer than two... fewer than three filled boxes, no field or label changes and
            ' only the message appears.
            MsgBox("אנא הכנס בדיוק 3 משתנים")

        End If

    End Sub

    ''' <summary>
    ''' The real root of that order. A negative x has one only for an odd order, for example
    ''' -24/3=-8 gives -(8^(1/3))=-2; for an even order the result is NaN.
    ''' </summary>
    Private Function RealRoot(ByVal x As Double, ByVal order As Double) As Double
        ' This test holds only for whole, positive, odd orders. A fractional order such as 2.5
        ' leaves 0.5, so a negative x falls through to the next line.
        If x < 0 And order Mod 2 = 1 Then Return -((-x) ^ (1 / order))
        ' For x of 0 or more this is the plain power. For example, 27 with order 3 gives 3.
        Return x ^ (1 / order)
    End Function

    ''' <summary>
    ''' Clears the four series inputs and the five outputs. The checked series type and the checked
    ''' unknown stay as they are.
    ''' </summary>
    Private Sub brnDelProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brnDelProg.Click

        '/Reset

        lblOutA1.Text = ""
        lblOutDQ.Text = ""
        lblOutN.Text = ""
        lblOutAN.Text = ""
        lblOutSN.Text = ""

        txtA1.Text = ""
        txtDQ.Text = ""
        txtN.Text = ""
        txtAN.Text = ""

    End Sub

    ''' <summary>
    ''' Four handlers share this pattern. txtStat01 is multiplied by txtStatB1 or txtStatB,
    ''' txtStat00 by txtStatA1 or txtStatA, and all four write to lblStatOut.
    ''' </summary>
    Private Sub btnStatB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatB1.Click

        ' IsNumeric guards the CDbl calls, which throw on non-numeric text.
        If IsNumeric(txtStat01.Text) And IsNumeric(txtStatB1.Text) Then

            ' The probabilities along a branch are multiplied. Empty or non-numeric text gets the
            ' message below.
            lblStatOut.Text = CStr(CDbl(txtStat01.Text) * CDbl(txtStatB1.Text))

        Else

            MsgBox("אנא בדוק את הנתונים" _
                   & vbNewLine & "הערכים לא חוקיים")

        End If

    End Sub

    ''' <summary>
    ''' Same product as the handler above, with txtStatB in place of txtStatB1.
    ''' </summary>
    Private Sub btnStatB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatB.Click

        If IsNumeric(txtStat01.Text) And IsNumeric(txtStatB.Text) Then

            lblStatOut.Text = CStr(CDbl(txtStat01.Text) * CDbl(txtStatB.Text))

        Else

            MsgBox("אנא בדוק את הנתונים" _
                   & vbNewLine & "הערכים לא חוקיים")

        End If

    End Sub

    ''' <summary>
    ''' Same product pattern, pairing txtStat00 with txtStatA1.
    ''' </summary>
    Private Sub btnStatA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatA1.Click

        If IsNumeric(txtStat00.Text) And IsNumeric(txtStatA1.Text) Then

            lblStatOut.Text = CStr(CDbl(txtStat00.Text) * CDbl(txtStatA1.Text))

        Else

            MsgBox("אנא בדוק את הנתונים" _
                   & vbNewLine & "הערכים לא חוקיים")

        End If

    End Sub

    ''' <summary>
    ''' Same product pattern, pairing txtStat00 with txtStatA.
    ''' </summary>
    Private Sub btnStatA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatA.Click

        If IsNumeric(txtStat00.Text) And IsNumeric(txtStatA.Text) Then

            lblStatOut.Text = CStr(CDbl(txtStat00.Text) * CDbl(txtStatA.Text))

        Else

            MsgBox("אנא בדוק את הנתונים" _
                   & vbNewLine & "הערכים לא חוקיים")

        End If

    End Sub

    ' /* Guess Game */

    Private Sub btnGameGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGameGen.Click

        ' The checkbox sets the range of the draw: 1 to 100 when checked, otherwise 1 to 1000.
        If chkGame100.Checked = True Then

            ' Rnd is in [0,1), so the number runs 1 to 100, all of which the scroll bar reaches;
            ' 0 counts as no draw.
            hidden = Int(Rnd() * 100) + 1

        Else

            ' Int of a value in [0,1000) gives 0 to 999, so the draw runs from 1 to 1000.
            hidden = Int(Rnd() * 1000) + 1

        End If

    End Sub

    ''' <summary>
    ''' This handles a click on the game tab. It draws 1..100 only while no number is drawn in the
    ''' 0-100 mode, so a running game keeps its hidden number.
    ''' </summary>
    Private Sub tabGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabGame.Click

        ' Compared with a number, Nothing means 0, so this tests for a hidden value of 0. A draw
        ' never produces 0.
        If hidden = Nothing And chkGame100.Checked = True Then
            hidden = Int(Rnd() * 100) + 1
        End If

    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll

        ' Copies the scroll position into the text box, whose handler writes the same value back.
        ' A programmatic Value change does not raise Scroll, so the two handlers do not loop.
        txtGameHidden.Text = HScrollBar1.Value

    End Sub


    ''' <summary>
    ''' The guess compared with hidden is the scroll-bar value, not the typed text. Typed text
    ''' reaches it only through txtGameHidden_TextChanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If hidden <> Nothing Then
            ' As with hidden, Nothing here means 0, so a guess of 0 is refused with a message.
            If HScrollBar1.Value <> Nothing Then
                If HScrollBar1.Value < hidden Then
                    lblGameOut.Text = "המספר קטן מידי"
                ElseIf HScrollBar1.Value > hidden Then
                    lblGameOut.Text = "המספר גדול מידי"
                Else
                    lblGameOut.Text = "זה המספר הנכון"
                End If
            Else
                MsgBox("0 הוא ערך לא חוקי")
            End If
        Else

            MsgBox("אנא הגרל מספר")

        End If

    End Sub


    Private Sub txtGameHidden_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGameHidden.TextChanged


        ' AndAlso stops before CDbl whenever the text is not numeric.
        If IsNumeric(txtGameHidden.Text) AndAlso CDbl(txtGameHidden.Text) >= HScrollBar1.Minimum AndAlso CDbl(txtGameHidden.Text) <= HScrollBar1.Maximum Then

            ' Setting Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so only
            ' a number in that range moves the scroll bar.
            HScrollBar1.Value = CDbl(txtGameHidden.Text)

        End If


    End Sub

    Private Sub chkGame1000_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGame1000.CheckedChanged

        ' A scroll bar's highest reachable Value is Maximum - LargeChange + 1. With a LargeChange
        ' of 10, 1009 lets the thumb reach 1000.
        HScrollBar1.Maximum = 1009

    End Sub

    Private Sub chkGame100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGame100.CheckedChanged

        ' By the same rule, 109 lets the thumb reach 100 when LargeChange is 10.
        HScrollBar1.Maximum = 109

    End Sub

    ' /* Binomial Calc */

    Private Sub btnStatCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatCalc.Click

        'Facoirel

        NFac = 1
        ' The loops below multiply into these accumulators, so they are reset to 1 on every click.
        KFac = 1
        KNFac = 1

        If IsNumeric(txtStatN.Text) And IsNumeric(txtStatK.Text) Then

            statK = CDbl(txtStatK.Text)
            statN = CDbl(txtStatN.Text)

            ' A k of 0 skips the loop, which leaves 0! = 1.
            For i = 1 To statK
                KFac = KFac * i
            Next

            For i = 1 To statN
                NFac = NFac * i
            Next

            ' When k exceeds n this loop does not run and KNFac stays 1. The result is then
            ' replaced by 0 below.
            For i = 1 To (statN - statK)
                KNFac = KNFac * i
            Next

            ' This is n!/(k!(n-k)!). For example, n=5 and k=2 give 120/(2·6)=10. With k above n
            ' there is no way to choose, so 0.
            options = NFac / (KFac * KNFac)
            If statK > statN Then options = 0

            lblStatOutBino.Text = CStr(options)

        Else

            MsgBox("n, k אנא הכנס ערכים עבור ")

        End If

    End Sub


    ''' <summary>
    ''' Computes C(n,k)·p^k·(1-p)^(n-k) with the same factorial loops. For example, p=0.5, n=4 and
    ''' k=2 give 6·0.25·0.25 = 0.375.
    ''' </summary>
    Private Sub btnStatBerCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatBerCalc.Click

        NFac = 1
        KFac = 1
        KNFac = 1
        If IsNumeric(txtStatP.Text) And IsNumeric(txtStatBerN.Text) _
        And IsNumeric(txtStatBerK.Text) Then

            berP = CDbl(txtStatP.Text)
            berN = CDbl(txtStatBerN.Text)
            berK = CDbl(txtStatBerK.Text)

            ' berP1 is the probability of failure on a single trial.
            berP1 = 1 - berP

            For i = 1 To berK
                KFac = KFac * i
            Next

            For i = 1 To berN
                NFac = NFac * i
            Next

            For i = 1 To (berN - berK)
                KNFac = KNFac * i
            Next

            options = NFac / (KFac * KNFac)
            ' With k above n, options is 0, so the probability below is also 0.
            If berK > berN Then options = 0

            berPOut = options * (berP ^ berK * berP1 ^ (berN - berK))

            'END FACTORIEL
            lblStatStrOutN.Text = CStr(berN)
            ' The label spells out the formula with the actual numbers, then gives the result on a
            ' new line.
            lblStatOutP.Text = "(" & CStr(berK) & ") = " & CStr(options) _
             & "*" & CStr(berP) & "^" & CStr(berK) & "*" & CStr(berP1) _
             & "^" & CStr(berN - berK) & vbNewLine _
             & " = " & CStr(berPOut)

        Else

            MsgBox(" P , n , k אנא הכנס ערכים עבור ")

        End If

    End Sub

    ''' <summary>
    ''' Relabels the DQ box, its radio button and its output caption as q for the infinite series.
    ''' </summary>
    Private Sub radEndless_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEndless.CheckedChanged

        lblDQ.Text = "q="
        radCalcDQ.Text = "q"
        lblStrOutDQ.Text = "q="

    End Sub

    ' /* Circle Calcs */

    Private Sub txtCirAngle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCirAngle.TextChanged


        ' And evaluates both tests, but CDbl is reached only after both have passed.
        If IsNumeric(txtCirAngle.Text) And IsNumeric(txtCirRad.Text) Then


            alpha = CDbl(txtCirAngle.Text)
            radSmall = CDbl(txtCirRad.Text)

            lblCirOutAngle.Text = CStr(alpha)

            ' The sector area is πr²·α/360 and the arc length is πrα/180, with α in degrees. For
            ' example, r=2 and α=90 give 3.142 for both.
            lblCirOutSector.Text = CStr(System.Math.Round(pi * alpha * radSmall ^ 2 / 360, 3))
            lblCirOutArc.Text = CStr(System.Math.Round((pi * radSmall * alpha) / 180, 3))

        End If

    End Sub

    ''' <summary>
    ''' Computes the same sector and arc as the angle handler. It also computes the ring when R is
    ''' numeric and at least r.
    ''' </summary>
    Private Sub txtCirRad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCirRad.TextChanged

        If IsNumeric(txtCirAngle.Text) And IsNumeric(txtCirRad.Text) Then

            alpha = CDbl(txtCirAngle.Text)
            radSmall = CDbl(txtCirRad.Text)

            lblCirOutAngle.Text = CStr(alpha)

            lblCirOutSector.Text = CStr(System.Math.Round(pi * alpha * radSmall ^ 2 / 360, 3))
            lblCirOutArc.Text = CStr(System.Math.Round((pi * radSmall * alpha) / 180, 3))

            'RING

            If IsNumeric(txtCirRad1.Text) AndAlso CDbl(txtCirRad1.Text) >= CDbl(txtCirRad.Text) Then

                lblCirOutRing.ForeColor = System.Drawing.Color.Black

                ' R is read here too, so it may be typed before r. For example, R=3 and r=2 give
                ' π(9-4)=15.708.
                radBig = CDbl(txtCirRad1.Text)
                lblCirOutRing.Text = CStr(System.Math.Round(pi * (radBig ^ 2 - radSmall ^ 2), 3))
            Else

                ' The red warning also shows while the R box is empty or non-numeric, because a
                ' failed IsNumeric takes this branch too.
                lblCirOutRing.ForeColor = System.Drawing.Color.Red
                lblCirOutRing.Text = "רדיוס המעגל הקטן גדול מרדיוס המעגל הגדול"

            End If

        End If

    End Sub

    ''' <summary>
    ''' With r above R, only the warning is written and the earlier sector, arc and ring values stay
    ''' on screen.
    ''' </summary>
    Private Sub txtCirRad1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCirRad1.TextChanged

        If IsNumeric(txtCirRad.Text) And IsNumeric(txtCirRad1.Text) Then

            If CDbl(txtCirRad1.Text) >= CDbl(txtCirRad.Text) Then

                radSmall = CDbl(txtCirRad.Text)
                radBig = CDbl(txtCirRad1.Text)

                ' The sector and arc need the angle too; the ring is shown without it.
                If IsNumeric(txtCirAngle.Text) Then
                    alpha = CDbl(txtCirAngle.Text)
                    lblCirOutAngle.Text = CStr(alpha)

                    lblCirOutSector.Text = CStr(System.Math.Round(pi * alpha * radSmall ^ 2 / 360, 3))
                    lblCirOutArc.Text = CStr(System.Math.Round((pi * radSmall * alpha) / 180, 3))
                End If

                lblCirOutRing.ForeColor = System.Drawing.Color.Black
                lblCirOutRing.Text = CStr(System.Math.Round(pi * (radBig ^ 2 - radSmall ^ 2), 3))

            Else

                lblCirOutRing.ForeColor = System.Drawing.Color.Red
                lblCirOutRing.Text = "R יותר קטן מr"

            End If

        End If

    End Sub

    ''' <summary>
    ''' Solves a whole circle from one measure chosen by the radio buttons. Each branch first finds
    ''' the radius and derives the rest from it.
    ''' </summary>
    Private Sub txtVar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVar.TextChanged

        If IsNumeric(txtVar.Text) = False Then

            lblCirError.ForeColor = System.Drawing.Color.Red
            lblCirError.Text = "אנא בדוק את הנתונים" & vbNewLine & "הערכים לא חוקיים"

            Exit Sub

        End If

        ' If no option is checked, nothing is computed and the error label keeps its current text.
        If radRadius.Checked = True Or radDia.Checked = True Or radArea.Checked = True Or radCir.Checked = True Then

            lblCirError.ForeColor = System.Drawing.Color.Black
            lblCirError.Text = ""

            var = CDbl(txtVar.Text)

            If radRadius.Checked = True Then

                rad = var
                dia = 2 * rad
                area = pi * rad ^ 2
                cir = 2 * pi * rad

            ElseIf radDia.Checked = True Then

                dia = var
                rad = dia / 2
                area = pi * rad ^ 2
                cir = 2 * pi * rad

            ElseIf radArea.Checked = True Then

                area = var
                ' r = √(A/π). For example, A = 12.566 gives r ≈ 2.
                rad = System.Math.Sqrt(area / pi)
                dia = rad * 2
                cir = 2 * pi * rad

            Else

                cir = var
                ' r = C/(2π). For example, C = 6.283 gives r ≈ 1.
                rad = cir / (2 * pi)
                area = pi * rad ^ 2
                dia = rad * 2

            End If


            ' All four results are rounded to three decimals for display only; the fields keep
            ' full precision.
            lblRad.Text = CStr(System.Math.Round(rad, 3))
            lblDia.Text = CStr(System.Math.Round(dia, 3))
            lblArea.Text = CStr(System.Math.Round(area, 3))
            lblCir.Text = CStr(System.Math.Round(cir, 3))

        End If

    End Sub

    ''' <summary>
    ''' Repeats the radius branch of txtVar_TextChanged, so the outputs update when this option
    ''' changes without any new text.
    ''' </summary>
    Private Sub radRadius_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radRadius.CheckedChanged

        If IsNumeric(txtVar.Text) = False Then

            lblCirError.ForeColor = System.Drawing.Color.Red
            lblCirError.Text = "אנא בדוק את הנתונים" & vbNewLine & "הערכים לא חוקיים"

            Exit Sub

        End If

        If txtVar.Text <> "" Then

            lblCirError.ForeColor = System.Drawing.Color.Black
            lblCirError.Text = ""

            var = CDbl(txtVar.Text)

            rad = var
            dia = 2 * rad
            area = pi * rad ^ 2
            cir = 2 * pi * rad

            lblRad.Text = CStr(System.Math.Round(rad, 3))
            lblDia.Text = CStr(System.Math.Round(dia, 3))
            lblArea.Text = CStr(System.Math.Round(area, 3))
            lblCir.Text = CStr(System.Math.Round(cir, 3))

        End If

    End Sub

End Class
End Namespace
