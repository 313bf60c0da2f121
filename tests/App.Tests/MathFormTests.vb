''' <summary>
''' Math.Form1, created behind its trial check (see FormDriver), one tab's job at a time.
''' </summary>
Public Class MathFormTests
    ''' <summary>
    ''' xUnit builds a new MathFormTests for every test, so each test starts from a fresh, unshown
    ''' form whose Load never ran and whose pi was set by NewMathForm; nothing typed in one test
    ''' carries into another.
    ''' </summary>
    Private ReadOnly form As Math.Form1 = NewMathForm()

    ''' <summary>
    ''' Reads Text in the order the controls are passed, so each result lines up index by index with
    ''' the expected array in Assert.Equal.
    ''' </summary>
    Private Function Texts(ParamArray controls() As Control) As String()
        Return controls.Select(Function(c) c.Text).ToArray()
    End Function

    ''' <summary>
    ''' Overwrites all three coefficient boxes, clicks Calc and returns the text of every modal
    ''' dialog that opened; an empty list means the click finished without a message.
    ''' </summary>
    Private Function Quadratic(a As String, b As String, c As String) As List(Of String)
        form.txtA.Text = a
        form.txtB.Text = b
        form.txtC.Text = c
        Return Dialogs(Sub() Click(form.btnCalc))
    End Function

    <Fact>
    Public Sub QuadraticEquationRootsFactorsVertexAndSigns()
        ' Worked case x² - 3x + 2: discriminant 9 - 8 = 1, roots 1 and 2. Vertex x = 3/2 = 1.5 and
        ' y = 2.25 - 4.5 + 2 = -0.25. The factored form is written with a leading 1 and the larger
        ' root first.
        Assert.Empty(Quadratic("1", "-3", "2"))
        Assert.Equal({"1", "2"}, Texts(form.lblX1, form.lblX2))
        Assert.Equal("1 (x -2)(x -1) = 0", form.lblQuadTrinom.Text)
        Assert.Equal("(1.5 , -0.25)", form.lblQuadKodkod.Text)
        Assert.Equal("מינימום", form.lblQuadMinMax.Text)
        Assert.Equal({"1", "2"}, Texts(form.lblQuadX1, form.lblQuadX2))
        ' The six sign labels are checked in order: this case expects +, + and - in the
        ' odd-numbered labels and leaves the even-numbered ones empty.
        Assert.Equal({"+", "", "+", "", "-", ""}, Texts(form.lblQuad1, form.lblQuad2, form.lblQuad3, form.lblQuad4, form.lblQuad5, form.lblQuad6))

        ' Delete has to clear the inputs and every output kind at once: roots, factored form and
        ' sign labels.
        Click(form.btnDel)
        Assert.Equal({"", "", "", "", "", ""}, Texts(form.txtA, form.txtB, form.txtC, form.lblX1, form.lblQuadTrinom, form.lblQuad1))
    End Sub

    <Fact>
    Public Sub QuadraticPictureFollowsTheSignsOfAAndTheDiscriminant()
        ' One picture per case, indexed 3 × (a < 0) plus 0 for two roots, 1 for a double root and
        ' 2 for none.
        Dim pictures = {form.picQuad1, form.picQuad2, form.picQuad3, form.picQuad4, form.picQuad5, form.picQuad6}
        ' Visible reads true only inside a shown window, so the tabs are hosted and shown; Using
        ' disposes the host after the loop.
        Using ShowTabs(form, form.tabQuad)
            ' Discriminants in order: 9 - 8 = 1, 4 - 4 = 0, 0 - 4 = -4, and the same three again
            ' with a = -1, giving indexes 0 to 5.
            For Each example In {({"1", "-3", "2"}, 0), ({"1", "-2", "1"}, 1), ({"1", "0", "1"}, 2),
                                 ({"-1", "3", "-2"}, 3), ({"-1", "2", "-1"}, 4), ({"-1", "0", "-1"}, 5)}
                Dim shown = Quadratic(example.Item1(0), example.Item1(1), example.Item1(2))
                ' Exactly one picture may be visible, the one at the case's index; a stale picture
                ' from the previous case would fail this.
                Assert.Equal(Enumerable.Range(0, 6).Select(Function(i) i = example.Item2), pictures.Select(Function(p) p.Visible))
                ' no real roots: said, and no sign labels
                Assert.Equal(If(example.Item2 Mod 3 = 2, {"אין אפסים"}, {}), shown)
            Next
        End Using
        ' The last case in the loop had a = -1, so the min/max label holds the a < 0 text.
        Assert.Equal("מקסימום", form.lblQuadMinMax.Text)
        Assert.Equal("", String.Concat(Texts(form.lblQuad2, form.lblQuad4, form.lblQuad6)))
        ' x² - 2x + 1 has the double root 1 (discriminant 4 - 4 = 0), and the factored form
        ' becomes a square with no "= 0".
        Quadratic("1", "-2", "1")
        Assert.Equal("1 (x -1)²", form.lblQuadTrinom.Text)
    End Sub

    <Fact>
    Public Sub QuadraticFactorsADoubleRootWithItsAAndARootOfZero()
        ' Spacing is pinned exactly: a negative root prints as "(x+ 1)", a positive one as "(x
        ' -2)" and a zero root as "(x + 0)". For x² - 2x the roots are 0 and 2; for x² + 2x they
        ' are -2 and 0, and the factors come out in a different order.
        For Each example In {({"2", "4", "2"}, "2 (x+ 1)²"), ({"-1", "4", "-4"}, "-1 (x -2)²"),
                             ({"1", "-2", "0"}, "1 (x -2)(x + 0) = 0"), ({"1", "2", "0"}, "1 (x + 0)(x + 2) = 0")}
            Quadratic(example.Item1(0), example.Item1(1), example.Item1(2))
            Assert.Equal(example.Item2, form.lblQuadTrinom.Text)
        Next
    End Sub

    <Fact>
    Public Sub QuadraticRejectsAnEmptyFieldOrAZeroA()
        ' An empty B, a non-numeric B and a = 0 all produce the same single message.
        Assert.Equal({"הערך לא חוקי"}, Quadratic("1", "", "2"))
        Assert.Equal({"הערך לא חוקי"}, Quadratic("1", "x", "2"))
        Assert.Equal({"הערך לא חוקי"}, Quadratic("0", "1", "2"))
        ' On a fresh form the root label stays empty, so none of the rejected inputs wrote a root.
        Assert.Equal("", form.lblX1.Text)
    End Sub

    <Fact>
    Public Sub LinearEquationsTwoByTwoAskAgainForANonNumber()
        ' Replies go to the input boxes in prompt order. The fourth reply, "x", is refused and the
        ' same coefficient is asked again at prompts(4), so six coefficients take seven prompts. x
        ' + y = 3 and x - y = 1 give x = 2, y = 1.
        Dim prompts = Dialogs(Sub() Click(form.btnMatClac), "1", "1", "3", "x", "1", "-1", "1")
        Assert.Equal(7, prompts.Count)
        Assert.StartsWith("הכנס שוב את מקדם המשתנה ה-1", prompts(4))
        Assert.Equal({"x= 2", "y= 1"}, Texts(form.lblMatOut1, form.lblMatOut2))
        ' Each coefficient prints directly before its variable, so -1 appears as "+ -1y".
        Assert.Equal({"1x + 1y = 3", "1x + -1y = 1"}, Texts(form.lblMatEq1, form.lblMatEq2))

        ' The third-row labels are part of this check even in two-unknown mode.
        Click(form.btnMatDel)
        Assert.Equal("", String.Concat(Texts(form.lblMatOut1, form.lblMatOut2, form.lblMatOut3, form.lblMatEq1, form.lblMatEq2, form.lblMatEq3)))
    End Sub

    <Fact>
    Public Sub LinearEquationsThreeByThree()
        ' With three unknowns each row takes four replies, so twelve values plus one re-ask make
        ' thirteen; "x" is reply 5, and prompt 6 asks again for variable 2. Check: 1+2+3 = 6,
        ' 1-2+3 = 2, 1+2-3 = 0.
        form.radMat3.Checked = True
        Dim prompts = Dialogs(Sub() Click(form.btnMatClac), "1", "1", "1", "6", "1", "x", "-1", "1", "2", "1", "1", "-1", "0")
        Assert.StartsWith("הכנס שוב את מקדם המשתנה ה-2", prompts(6))
        Assert.Equal({"x= 1", "y= 2", "z= 3"}, Texts(form.lblMatOut1, form.lblMatOut2, form.lblMatOut3))
        Assert.Equal("1x + 1y + -1z = 0", form.lblMatEq3.Text)
    End Sub

    ''' <summary>
    ''' Series type 0 arithmetic, 1 geometric, 2 infinite; the field left empty is the unknown.
    ''' </summary>
    <Theory>
    <InlineData(0, 0, "1", "2", "6", "11", "36")>
    <InlineData(0, 1, "1", "2", "6", "11", "36")>
    <InlineData(0, 2, "1", "2", "6", "11", "36")>
    <InlineData(0, 3, "1", "2", "6", "11", "36")>
    <InlineData(1, 0, "3", "2", "5", "48", "93")>
    <InlineData(1, 1, "3", "2", "5", "48", "93")>
    <InlineData(1, 2, "3", "2", "5", "48", "93")>
    <InlineData(1, 3, "3", "2", "5", "48", "93")>
    <InlineData(1, 1, "3", "-2", "4", "-24", "-15")>
    <InlineData(2, 0, "4", "0.5", "3", "1", "8")>
    <InlineData(2, 1, "4", "0.5", "3", "1", "8")>
    <InlineData(2, 3, "4", "0.5", "3", "1", "8")>
    Public Sub SeriesSolveTheUnknownAndTheSum(type As Integer, unknown As Integer, a1 As String, dq As String, n As String, an As String, sn As String)
        ' Worked rows: arithmetic 1, d = 2, n = 6 gives a6 = 1 + 5·2 = 11 and S = 6·(1+11)/2 = 36;
        ' geometric 3, q = 2, n = 5 gives 48 and 3·(32-1) = 93; q = -2, n = 4 gives -24 and
        ' 3·15/(-3) = -15; infinite 4, q = 0.5 gives a3 = 1 and sum 4/(1-0.5) = 8.
        Dim types = {form.radAri, form.radGeo, form.radEndless}
        types(type).Checked = True
        Dim boxes = {form.txtA1, form.txtDQ, form.txtN, form.txtAN}
        Dim values = {a1, dq, n, an}
        For i = 0 To 3
            ' Exactly one of the four boxes is left empty, and the form must fill that one in.
            boxes(i).Text = If(i = unknown, "", values(i))
        Next
        ' A valid set opens no dialog, and all five outputs, including the solved unknown, must
        ' match the row.
        Assert.Empty(Dialogs(Sub() Click(form.btnCalcProg)))
        Assert.Equal({a1, dq, n, an, sn}, Texts(form.lblOutA1, form.lblOutDQ, form.lblOutN, form.lblOutAN, form.lblOutSN))
        Assert.Equal(If(type = 0, "d=", "q="), form.lblDQ.Text)

        ' Delete is wired to brnDelProg and clears inputs and outputs.
        Click(form.brnDelProg)
        Assert.Equal("", String.Concat(Texts(form.txtA1, form.txtDQ, form.txtN, form.txtAN, form.lblOutA1, form.lblOutSN)))
    End Sub

    <Fact>
    Public Sub SeriesSayWhatIsMissingOrOutOfRange()
        ' Checks run in a fixed order: the field count first, then the series type, then the
        ' infinite series' q range, and finally number parsing, since "x" in n still counts as a
        ' filled field.
        form.txtA1.Text = "1"
        form.txtDQ.Text = "2"
        Assert.Equal({"אנא הכנס בדיוק 3 משתנים"}, Dialogs(Sub() Click(form.btnCalcProg)))
        form.txtN.Text = "3"
        Assert.Equal({"אנא בחר את סוג הסדרה"}, Dialogs(Sub() Click(form.btnCalcProg)))
        form.radEndless.Checked = True
        Assert.Equal({"צריך להתקיים:-1 < q < 1"}, Dialogs(Sub() Click(form.btnCalcProg)))
        form.radGeo.Checked = True
        form.txtN.Text = "x"
        Assert.Equal({"אנא הכנס ערכים חוקיים"}, Dialogs(Sub() Click(form.btnCalcProg)))
    End Sub

    <Fact>
    Public Sub RecursiveSeriesFromATermAtItsPosition()
        ' The expected terms grow by 1, 4, 9, …, so a9 = 141 + 64 = 205.
        form.txtNesA1N.Text = "1"
        form.txtNesA1.Text = "1"
        form.txtNesN2.Text = "1"
        ' This click opens one dialog whose text is "1", and the two other boxes are then expected
        ' to read 0.
        Assert.Equal({"1"}, Dialogs(Sub() Click(form.btnNesCalc)))
        Assert.Equal({"0", "0"}, Texts(form.txtNesN, form.txtNesX))
        Assert.StartsWith("a1= 1" & vbNewLine & "a2= 2" & vbNewLine & "a3= 6" & vbNewLine, form.txtNesOut.Text)
        Assert.EndsWith("a9= 205" & vbNewLine, form.txtNesOut.Text)

        ' a known third term is walked back to a1
        form.txtNesA1N.Text = "3"
        ' Given a3 = 6 the same sequence must appear from a1. In both runs the list ends eight
        ' positions past the given term, so here it runs to a11 = 286 + 100 = 386.
        form.txtNesA1.Text = "6"
        Dialogs(Sub() Click(form.btnNesCalc))
        Assert.StartsWith("a1= 1" & vbNewLine & "a2= 2" & vbNewLine & "a3= 6" & vbNewLine & "a4= 15", form.txtNesOut.Text)
        Assert.EndsWith("a11= 386" & vbNewLine, form.txtNesOut.Text)

        ' After delete every field is empty, so at least the position and value messages appear;
        ' Take(2) ignores any further dialogs.
        Click(form.btnNesDel)
        Assert.Equal("", String.Concat(Texts(form.txtNesA1N, form.txtNesA1, form.txtNesN2, form.txtNesOut)))
        Assert.Equal({"אנא הכנס את מיקומו של המספר הראשון הנתון", "אנא הכנס את ערכו של המספר הראשון הנתון"},
                     Dialogs(Sub() Click(form.btnNesCalc)).Take(2))
        ' With the position present, only a non-numeric value is reported.
        form.txtNesA1N.Text = "1"
        form.txtNesA1.Text = "x"
        Assert.Equal({"אנא הכנס את ערכו של המספר הראשון הנתון"}, Dialogs(Sub() Click(form.btnNesCalc)))
    End Sub

    ''' <summary>
    ''' Option 0 radius, 1 diameter, 2 area, 3 circumference, chosen before the value is typed.
    ''' </summary>
    <Theory>
    <InlineData(0, "5")>
    <InlineData(1, "10")>
    <InlineData(2, "78.54")>
    <InlineData(3, "31.416")>
    Public Sub CircleFromAnyOneMeasure(choice As Integer, value As String)
        ' Choosing an option with the box still empty already shows the error label, so checking
        ' starts on the radio change, not only on typing.
        Dim choices = {form.radRadius, form.radDia, form.radArea, form.radCir}
        choices(choice).Checked = True
        Assert.Equal("אנא בדוק את הנתונים" & vbCrLf & "הערכים לא חוקיים", form.lblCirError.Text)
        ' Typing alone recalculates. r = 5 gives d = 10, area π·25 ≈ 78.54 and circumference 2π·5
        ' ≈ 31.416, whichever measure was entered.
        form.txtVar.Text = value
        Assert.Equal("", form.lblCirError.Text)
        Assert.Equal({"5", "10", "78.54", "31.416"}, Texts(form.lblRad, form.lblDia, form.lblArea, form.lblCir))
        form.txtVar.Text = "x"
        ' The error has to reappear when the option changes over text that is not a number.
        choices((choice + 1) Mod 4).Checked = True
        Assert.Equal("אנא בדוק את הנתונים" & vbCrLf & "הערכים לא חוקיים", form.lblCirError.Text)

        Click(form.btnDelCircle)
        Assert.Equal("", String.Concat(Texts(form.txtVar, form.lblRad, form.lblDia, form.lblArea, form.lblCir)))
    End Sub

    <Fact>
    Public Sub SectorArcAndRingWithRTypedFirst()
        ' Sector and arc use r = 2: π·4·90/360 = π ≈ 3.142 and 2π·2/4 = π ≈ 3.142. The ring uses
        ' both radii: π·(25 - 4) = 21π ≈ 65.973.
        form.txtCirRad1.Text = "5"
        form.txtCirAngle.Text = "90"
        form.txtCirRad.Text = "2"
        Assert.Equal({"90", "3.142", "3.142", "65.973"}, Texts(form.lblCirOutAngle, form.lblCirOutSector, form.lblCirOutArc, form.lblCirOutRing))
        ' Changing R alone must recompute the ring: π·(9 - 4) = 5π ≈ 15.708.
        form.txtCirRad1.Text = "3"
        Assert.Equal("15.708", form.lblCirOutRing.Text)
    End Sub

    <Fact>
    Public Sub RingWithoutAnAngle()
        ' Without an angle the sector stays empty, but the ring is still π·(9 - 4) ≈ 15.708.
        form.txtCirRad.Text = "2"
        form.txtCirRad1.Text = "3"
        Assert.Equal({"", "15.708"}, Texts(form.lblCirOutSector, form.lblCirOutRing))
    End Sub

    <Fact>
    Public Sub RingSaysWhenTheSmallRadiusIsTheBigger()
        ' Both messages describe r > R; which one appears depends on whether R (txtCirRad1) or r
        ' (txtCirRad) was typed last.
        form.txtCirAngle.Text = "90"
        form.txtCirRad.Text = "2"
        form.txtCirRad1.Text = "1"
        Assert.Equal("R יותר קטן מr", form.lblCirOutRing.Text)
        form.txtCirRad.Text = "4"
        Assert.Equal("רדיוס המעגל הקטן גדול מרדיוס המעגל הגדול", form.lblCirOutRing.Text)
    End Sub

    ''' <summary>
    ''' Three roots select radUnEq3 and any other count selects radUnEq4. Roots fill the boxes in
    ''' the given, unsorted order, and unused boxes keep their text.
    ''' </summary>
    Private Function Inequality(bigger As Boolean, ParamArray roots() As String) As List(Of String)
        If roots.Length = 3 Then form.radUnEq3.Checked = True Else form.radUnEq4.Checked = True
        If bigger Then form.radUnEqBig.Checked = True Else form.radUnEqSmall.Checked = True
        Dim boxes = {form.txtNull1, form.txtNull2, form.txtNull3, form.txtNull4}
        For i = 0 To roots.Length - 1
            boxes(i).Text = roots(i)
        Next
        Return Dialogs(Sub() Click(form.btnUnEqCalc))
    End Function

    <Fact>
    Public Sub InequalityByThreeRoots()
        ' Roots typed as 3, 1, 2 must come out sorted 1, 2, 3 in Label14 to Label16. For "> 0" the
        ' answer is (1, 2) and x > 3; for "< 0" it is x < 1 and (2, 3).
        Inequality(True, "3", "1", "2")
        Assert.Equal("1 < x <2" & vbNewLine & "3 < x" & vbNewLine, form.lblUnEqOut.Text)
        Assert.Equal({"1", "2", "3"}, Texts(form.Label14, form.Label15, form.Label16))
        Assert.Equal({"", "+", "", "+"}, Texts(form.lblUnEqPL1, form.lblUnEqPL2, form.lblUnEqPL3, form.lblUnEqPL4))
        Inequality(False, "3", "1", "2")
        Assert.Equal("1 > x" & vbNewLine & "2 < x <3" & vbNewLine, form.lblUnEqOut.Text)

        ' Delete restores the X1 to X3 placeholders in the root labels.
        Click(form.btnUnEqDel)
        Assert.Equal({"X1", "X2", "X3", ""}, Texts(form.Label14, form.Label15, form.Label16, form.lblUnEqPL6))
    End Sub

    <Fact>
    Public Sub InequalityByFourRoots()
        ' Roots 4, 0, 3, 1 sort to 0, 1, 3, 4. For "> 0" the solution is x < 0, (1, 3) and x > 4;
        ' for "< 0" it is (0, 1) and (3, 4).
        Inequality(True, "4", "0", "3", "1")
        Assert.Equal("0 > x" & vbNewLine & "1 < x <3" & vbNewLine & "4 < x" & vbNewLine, form.lblUnEqOut.Text)
        Assert.Equal({"0", "1", "3", "4"}, Texts(form.Label14, form.Label15, form.Label16, form.Label17))
        Inequality(False, "4", "0", "3", "1")
        Assert.Equal("0 < x <1" & vbNewLine & "3 < x <4" & vbNewLine, form.lblUnEqOut.Text)
        Assert.Equal({"", "-", "", "-", ""}, Texts(form.lblUnEqPL6, form.lblUnEqPL7, form.lblUnEqPL8, form.lblUnEqPL9, form.lblUnEqPL10))
    End Sub

    <Fact>
    Public Sub InequalityAsksForADirectionAndNumbers()
        ' The direction is checked before any number, so one filled box with no direction gives
        ' only the direction message.
        form.txtNull1.Text = "1"
        Assert.Equal({"אנא בחר האם המשוואה קטנה או גדולה מ 0"}, Dialogs(Sub() Click(form.btnUnEqCalc)))
        Assert.Equal({"אנא הכנס ערכים חוקיים"}, Inequality(True, "1", "2", "x"))
        ' An empty fourth box counts as invalid in four-root mode, and the output stays empty.
        Assert.Equal({"אנא הכנס ערכים חוקיים"}, Inequality(True, "1", "2", "3", ""))
        Assert.Equal("", form.lblUnEqOut.Text)
    End Sub

    <Fact>
    Public Sub ProbabilityTreeMultipliesAlongEachBranch()
        ' Each A branch is multiplied by txtStat00 and each B branch by txtStat01: 0.5·0.2 = 0.1,
        ' 0.5·0.8 = 0.4, 0.4·0.5 = 0.2, 0.4·0.25 = 0.1.
        form.txtStat00.Text = "0.5"
        form.txtStat01.Text = "0.4"
        For Each branch In {(form.txtStatA, "0.2", form.btnStatA, "0.1"), (form.txtStatA1, "0.8", form.btnStatA1, "0.4"),
                            (form.txtStatB, "0.5", form.btnStatB, "0.2"), (form.txtStatB1, "0.25", form.btnStatB1, "0.1")}
            branch.Item1.Text = branch.Item2
            Click(branch.Item3)
            Assert.Equal(branch.Item4, form.lblStatOut.Text)
        Next
        ' An empty branch and a non-numeric branch give the same dialog.
        form.txtStatB.Text = ""
        Assert.Equal({"אנא בדוק את הנתונים" & vbNewLine & "הערכים לא חוקיים"}, Dialogs(Sub() Click(form.btnStatB)))
        form.txtStatB.Text = "x"
        Assert.Equal({"אנא בדוק את הנתונים" & vbNewLine & "הערכים לא חוקיים"}, Dialogs(Sub() Click(form.btnStatB)))
    End Sub

    <Fact>
    Public Sub BinomialCoefficient()
        ' C(5, 2) = 5·4/2 = 10.
        form.txtStatN.Text = "5"
        form.txtStatK.Text = "2"
        Click(form.btnStatCalc)
        Assert.Equal("10", form.lblStatOutBino.Text)
        form.txtStatK.Text = "x"
        Assert.Equal({"n, k אנא הכנס ערכים עבור "}, Dialogs(Sub() Click(form.btnStatCalc)))
    End Sub

    <Fact>
    Public Sub BernoulliTrial()
        ' P(k = 1) = C(3, 1)·0.5¹·0.5² = 3·0.125 = 0.375, and C(3, 1) = 3 is shown separately.
        form.txtStatP.Text = "0.5"
        form.txtStatBerN.Text = "3"
        form.txtStatBerK.Text = "1"
        Click(form.btnStatBerCalc)
        Assert.Equal("3", form.lblStatStrOutN.Text)
        Assert.Equal("(1) = 3*0.5^1*0.5^2" & vbNewLine & " = 0.375", form.lblStatOutP.Text)
        form.txtStatP.Text = "x"
        Assert.Equal({" P , n , k אנא הכנס ערכים עבור "}, Dialogs(Sub() Click(form.btnStatBerCalc)))
    End Sub

    ''' <summary>
    ''' Clicks Calc and returns the eight output labels in the order a, b, c, alpha, beta, p, q, h.
    ''' </summary>
    Private Function RightTriangle() As String()
        Click(form.btnTriCalc)
        Return Texts(form.lblTriOutA, form.lblTriOutB, form.lblTriOutC, form.lblTriOutAlpha, form.lblTriOutBeta,
                     form.lblTriOutP, form.lblTriOutQ, form.lblTriOutH)
    End Function

    <Fact>
    Public Sub RightTriangleFromTwoValues()
        ' Legs 3 and 4: c = 5, alpha = atan(3/4) ≈ 36.87°, p = 9/5 = 1.8, q = 16/5 = 3.2, h = 12/5
        ' = 2.4. Next, beta 60 and c 2 give a = 1, b ≈ 1.732 and h = 1·1.732/2 ≈ 0.866.
        form.txtTriA.Text = "3"
        form.txtTriB.Text = "4"
        Assert.Equal({"a= 3", "b= 4", "c= 5", "alpha= 36.87", "beta= 53.13", "p= 1.8", "q= 3.2", "h= 2.4"}, RightTriangle())
        ' The legs are cleared so that exactly two values are given again.
        form.txtTriA.Text = ""
        form.txtTriB.Text = ""
        form.txtTriBeta.Text = "60"
        form.txtTriC.Text = "2"
        Assert.Equal({"a= 1", "b= 1.732", "c= 2", "alpha= 30", "beta= 60", "p= 0.5", "q= 1.5", "h= 0.866"}, RightTriangle())

        Click(form.btnTriDel)
        Assert.Equal("", String.Concat(Texts(form.txtTriBeta, form.txtTriC, form.lblTriOutA, form.lblTriOutH)))
    End Sub

    <Fact>
    Public Sub RightTriangleChecksItsInput()
        ' Alpha 91 is refused. Then alpha, a and b make three values. Then alpha 30 with beta 60
        ' has no side. Last, "x" in a is not a number.
        form.txtTriAlpha.Text = "91"
        form.txtTriA.Text = "1"
        Assert.Equal({"alphaלא יכול להיות יותר גדול מ90"}, Dialogs(Sub() Click(form.btnTriCalc)))
        form.txtTriAlpha.Text = "30"
        form.txtTriB.Text = "1"
        Assert.Equal({"אנא הכנס שני משתנים בלבד"}, Dialogs(Sub() Click(form.btnTriCalc)))
        form.txtTriA.Text = ""
        form.txtTriB.Text = ""
        form.txtTriBeta.Text = "60"
        Assert.Equal({"ניצב אחד או היתר צריך להיות נתון"}, Dialogs(Sub() Click(form.btnTriCalc)))
        form.txtTriAlpha.Text = ""
        form.txtTriA.Text = "x"
        Assert.Equal({"אנא הכנס ערכים חוקיים"}, Dialogs(Sub() Click(form.btnTriCalc)))
    End Sub

    <Fact>
    Public Sub GuessingGameDrawsAndAnswers()
        ' Guessing before any number is drawn gives a dialog.
        Assert.Equal({"אנא הגרל מספר"}, Dialogs(Sub() Click(form.Button2)))
        ' Rnd repeats its sequence after Rnd(-1) and the same Randomize seed
        Rnd(-1)
        Randomize(7)
        ' The expected draw is computed as Int(Rnd() * 100) + 1, in the range 1 to 100, from the
        ' reset state. The generator is reset again so the form's draw starts from the same point.
        Dim hidden As Integer = CInt(Int(Rnd() * 100) + 1)
        Rnd(-1)
        Randomize(7)
        Click(form.btnGameGen)
        ' a click on the tab's empty area keeps the number drawn
        Click(form.tabGame)
        ' Typing a guess must move HScrollBar1 to the same value. Below, above and equal each give
        ' their own answer.
        For Each guess In {(hidden - 1, "המספר קטן מידי"), (hidden + 1, "המספר גדול מידי"), (hidden, "זה המספר הנכון")}
            form.txtGameHidden.Text = CStr(guess.Item1)
            Assert.Equal(guess.Item1, form.HScrollBar1.Value)
            Click(form.Button2)
            Assert.Equal(guess.Item2, form.lblGameOut.Text)
        Next
        form.chkGame1000.Checked = True
        ' With a LargeChange of 10, a Maximum of 1009 lets the scroll bar reach exactly 1000.
        Assert.Equal(1009, form.HScrollBar1.Maximum)
        ' a guess that is not a number, or beyond the scroll bar, leaves it where it is
        form.txtGameHidden.Text = "x"
        form.txtGameHidden.Text = "2000"
        ' Value 0 is below the game's range and is refused with a dialog.
        form.HScrollBar1.Value = 0
        Assert.Equal({"0 הוא ערך לא חוקי"}, Dialogs(Sub() Click(form.Button2)))
    End Sub

    <Fact>
    Public Sub AboutTabCyclesItsPicturesOnTimer1()
        ' Opening the About tab enables Timer1. OnTick is raised directly, so the test does not
        ' wait for the interval.
        Using ShowTabs(form, form.tabAbout)
            Assert.True(form.Timer1.Enabled)
            Dim pictures = {form.PictureBox6, form.PictureBox10, form.PictureBox11}
            ' Each tick shows the next picture and hides the others, cycling 6 → 10 → 11 → 6.
            For Each shownNext In {1, 2, 0}
                Raise(form.Timer1, "OnTick")
                Assert.Equal({0, 1, 2}.Select(Function(i) i = shownNext), pictures.Select(Function(p) p.Visible))
            Next
            form.tabGeneralProg.SelectedTab = form.tabQuad
            ' Leaving the tab stops the timer.
            Assert.False(form.Timer1.Enabled)
        End Using
    End Sub
End Class
