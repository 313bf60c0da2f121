' Solves a sign inequality for a product of three or four linear factors, builds a sequence from a
' quadratic difference rule, and animates pictures on the About tab. For the inequality, roots are
' read from text boxes and sorted. One probe point in each interval between them is signed, and
' the intervals whose sign matches the chosen direction are listed. CleanUnEq must run before each
' solve so that sign labels from an earlier run are cleared. The sequence code fills the shared
' NesMatrix forward from the given term and then back to term 1. Timer1 is switched on when the
' About tab is entered and off when it is left.
Imports System.Math
Namespace Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every working array is zeroed first, so values from an earlier three-root or four-root run
    ''' cannot leak into this one.
    ''' </summary>
    Private Sub btnUnEqCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnEqCalc.Click
        CleanUnEq()
        For i = 0 To 10
            UnEqMatrix(i) = 0
        Next
        For i = 0 To 5
            UnEqMatrixZone(i) = 0
        Next
        For i = 0 To 6
            UnEqMatrixZer(i) = 0
        Next
        msg = ""
        ' A direction must be chosen before anything is computed: "small" lists the negative
        ' intervals and "big" the positive ones.
        If radUnEqSmall.Checked = False And radUnEqBig.Checked = False Then
            MsgBox("אנא בחר האם המשוואה קטנה או גדולה מ 0")
            Exit Sub
        End If
        ' Three-root mode validates only the first three boxes, because the fourth is disabled in
        ' that mode; otherwise all four must be numeric.
        If radUnEq3.Checked = True Then
            If IsNumeric(txtNull1.Text) = False Or IsNumeric(txtNull2.Text) = False Or IsNumeric(txtNull3.Text) = False Then
                MsgBox("אנא הכנס ערכים חוקיים")
                Exit Sub
            End If
        ElseIf IsNumeric(txtNull1.Text) = False Or IsNumeric(txtNull2.Text) = False Or IsNumeric(txtNull3.Text) = False Or IsNumeric(txtNull4.Text) = False Then
            MsgBox("אנא הכנס ערכים חוקיים")
            Exit Sub
        End If
        If radUnEq3.Checked = True Then
            UnEqMatrix(1) = txtNull1.Text
            UnEqMatrix(2) = txtNull2.Text
            UnEqMatrix(3) = txtNull3.Text
            ' Min over two overlapping pairs still yields the smallest of the three roots.
            UnEqMatrix(4) = Min(Min(CDbl(txtNull1.Text), CDbl(txtNull2.Text)), Min(CDbl(txtNull2.Text), CDbl(txtNull3.Text)))
            ' The first input equal to the minimum is taken as the smallest, so a repeated minimum
            ' still leaves the other two to be ordered. For 3, 1, 2 the second branch matches,
            ' giving slots 4, 5, 6 = 1, 2, 3.
            If UnEqMatrix(1) = UnEqMatrix(4) Then
                UnEqMatrix(5) = Min(UnEqMatrix(2), UnEqMatrix(3))
                UnEqMatrix(6) = Max(UnEqMatrix(2), UnEqMatrix(3))
            ElseIf UnEqMatrix(2) = UnEqMatrix(4) Then
                UnEqMatrix(5) = Min(UnEqMatrix(1), UnEqMatrix(3))
                UnEqMatrix(6) = Max(UnEqMatrix(1), UnEqMatrix(3))
            ElseIf UnEqMatrix(3) = UnEqMatrix(4) Then
                UnEqMatrix(5) = Min(UnEqMatrix(1), UnEqMatrix(2))
                UnEqMatrix(6) = Max(UnEqMatrix(1), UnEqMatrix(2))
            End If
            ' There is one probe per interval: below the smallest root by a random amount under 1,
            ' the midpoints between neighbouring roots, and above the largest root.
            UnEqMatrixZer(0) = UnEqMatrix(4) - Rnd()
            UnEqMatrixZer(1) = (UnEqMatrix(4) + UnEqMatrix(5)) / 2
            UnEqMatrixZer(2) = (UnEqMatrix(5) + UnEqMatrix(6)) / 2
            UnEqMatrixZer(3) = UnEqMatrix(6) + Rnd()

            ' The product's sign at each probe gives the sign on the whole interval. For roots 1,
            ' 2, 3 and a left probe of 0.5, the signs come out as minus, plus, minus, plus, from
            ' left to right.
            UnEqMatrixZone(0) = (UnEqMatrixZer(0) - UnEqMatrix(4)) * (UnEqMatrixZer(0) - UnEqMatrix(5)) * (UnEqMatrixZer(0) - UnEqMatrix(6))
            UnEqMatrixZone(1) = (UnEqMatrixZer(1) - UnEqMatrix(4)) * (UnEqMatrixZer(1) - UnEqMatrix(5)) * (UnEqMatrixZer(1) - UnEqMatrix(6))
            UnEqMatrixZone(2) = (UnEqMatrixZer(2) - UnEqMatrix(4)) * (UnEqMatrixZer(2) - UnEqMatrix(5)) * (UnEqMatrixZer(2) - UnEqMatrix(6))
            UnEqMatrixZone(3) = (UnEqMatrixZer(3) - UnEqMatrix(4)) * (UnEqMatrixZer(3) - UnEqMatrix(5)) * (UnEqMatrixZer(3) - UnEqMatrix(6))


            ' A product of exactly zero is recorded as "+".
            For i = 0 To 3
                If UnEqMatrixZone(i) < 0 Then UnEqmatrixFinal(i) = "-" Else UnEqmatrixFinal(i) = "+"
            Next

            For i = 0 To 3

            Next
            ' With roots 1, 2, 3 and "small" chosen, this lists "1 > x" and "2 < x <3" and puts
            ' "-" in lblUnEqPL6 and lblUnEqPL8. "Big" fills lblUnEqPL1 to lblUnEqPL4 instead.
            If radUnEqSmall.Checked = True Then
                If UnEqmatrixFinal(0) = "-" Then msg = msg & UnEqMatrix(4) & " > x" & vbNewLine : lblUnEqPL6.Text = "-"
                If UnEqmatrixFinal(1) = "-" Then msg = msg & UnEqMatrix(4) & " < x <" & UnEqMatrix(5) & vbNewLine : lblUnEqPL7.Text = "-"
                If UnEqmatrixFinal(2) = "-" Then msg = msg & UnEqMatrix(5) & " < x <" & UnEqMatrix(6) & vbNewLine : lblUnEqPL8.Text = "-"
                If UnEqmatrixFinal(3) = "-" Then msg = msg & UnEqMatrix(6) & " < x" & vbNewLine : lblUnEqPL9.Text = "-"
            ElseIf radUnEqBig.Checked = True Then
                If UnEqmatrixFinal(0) = "+" Then msg = msg & UnEqMatrix(4) & " > x" & vbNewLine : lblUnEqPL1.Text = "+"
                If UnEqmatrixFinal(1) = "+" Then msg = msg & UnEqMatrix(4) & " < x <" & UnEqMatrix(5) & vbNewLine : lblUnEqPL2.Text = "+"
                If UnEqmatrixFinal(2) = "+" Then msg = msg & UnEqMatrix(5) & " < x <" & UnEqMatrix(6) & vbNewLine : lblUnEqPL3.Text = "+"
                If UnEqmatrixFinal(3) = "+" Then msg = msg & UnEqMatrix(6) & " < x" & vbNewLine : lblUnEqPL4.Text = "+"
            End If
            lblUnEqOut.Text = msg
            ' These labels show the sorted roots in place of the X1 to X3 placeholders set by
            ' CleanUnEq.
            Label14.Text = UnEqMatrix(4)
            Label15.Text = UnEqMatrix(5)
            Label16.Text = UnEqMatrix(6)
        ElseIf radUnEq4.Checked = True Then
            UnEqMatrix(1) = txtNull1.Text
            UnEqMatrix(2) = txtNull2.Text
            UnEqMatrix(3) = txtNull3.Text
            UnEqMatrix(4) = txtNull4.Text

            ' These are the smallest, the smaller of the pair maxima, the larger of the pair
            ' minima and the largest. For 4, 1, 3, 2 they are 1, 3, 2, 4, so the middle two still
            ' need ordering.
            UnEqMatrix(5) = Min(Min(CDbl(txtNull1.Text), CDbl(txtNull2.Text)), Min(CDbl(txtNull3.Text), CDbl(txtNull4.Text))) 'kehinnim
            UnEqMatrix(9) = Min(Max(CDbl(txtNull1.Text), CDbl(txtNull2.Text)), Max(CDbl(txtNull3.Text), CDbl(txtNull4.Text))) 'gbohinnim
            UnEqMatrix(10) = Max(Min(CDbl(txtNull1.Text), CDbl(txtNull2.Text)), Min(CDbl(txtNull3.Text), CDbl(txtNull4.Text))) 'benonim
            UnEqMatrix(8) = Max(Max(CDbl(txtNull1.Text), CDbl(txtNull2.Text)), Max(CDbl(txtNull3.Text), CDbl(txtNull4.Text))) 'gdolim


            ' Ordering the two middle values gives ascending roots in slots 5 to 8.
            UnEqMatrix(6) = Min(UnEqMatrix(9), UnEqMatrix(10))
            UnEqMatrix(7) = Max(UnEqMatrix(9), UnEqMatrix(10))


            ' Five probes are needed, one for each interval split by four roots, laid out as in
            ' the three-root case.
            UnEqMatrixZer(0) = UnEqMatrix(5) - Rnd()
            UnEqMatrixZer(1) = (UnEqMatrix(5) + UnEqMatrix(6)) / 2
            UnEqMatrixZer(2) = (UnEqMatrix(6) + UnEqMatrix(7)) / 2
            UnEqMatrixZer(3) = (UnEqMatrix(7) + UnEqMatrix(8)) / 2
            UnEqMatrixZer(4) = UnEqMatrix(8) + Rnd()

            ' The product now has four factors, so the outermost intervals share a sign.
            UnEqMatrixZone(0) = (UnEqMatrixZer(0) - UnEqMatrix(5)) * (UnEqMatrixZer(0) - UnEqMatrix(6)) * (UnEqMatrixZer(0) - UnEqMatrix(7)) * (UnEqMatrixZer(0) - UnEqMatrix(8))
            UnEqMatrixZone(1) = (UnEqMatrixZer(1) - UnEqMatrix(5)) * (UnEqMatrixZer(1) - UnEqMatrix(6)) * (UnEqMatrixZer(1) - UnEqMatrix(7)) * (UnEqMatrixZer(1) - UnEqMatrix(8))
            UnEqMatrixZone(2) = (UnEqMatrixZer(2) - UnEqMatrix(5)) * (UnEqMatrixZer(2) - UnEqMatrix(6)) * (UnEqMatrixZer(2) - UnEqMatrix(7)) * (UnEqMatrixZer(2) - UnEqMatrix(8))
            UnEqMatrixZone(3) = (UnEqMatrixZer(3) - UnEqMatrix(5)) * (UnEqMatrixZer(3) - UnEqMatrix(6)) * (UnEqMatrixZer(3) - UnEqMatrix(7)) * (UnEqMatrixZer(3) - UnEqMatrix(8))
            UnEqMatrixZone(4) = (UnEqMatrixZer(4) - UnEqMatrix(5)) * (UnEqMatrixZer(4) - UnEqMatrix(6)) * (UnEqMatrixZer(4) - UnEqMatrix(7)) * (UnEqMatrixZer(4) - UnEqMatrix(8))

            For i = 0 To 4
                If UnEqMatrixZone(i) < 0 Then UnEqmatrixFinal(i) = "-" Else UnEqmatrixFinal(i) = "+"
            Next

            For i = 0 To 4

            Next
            ' This matches the three-root listing with one more interval, which uses the tenth and
            ' fifth sign labels.
            If radUnEqSmall.Checked = True Then
                If UnEqmatrixFinal(0) = "-" Then msg = msg & UnEqMatrix(5) & " > x" & vbNewLine : lblUnEqPL6.Text = "-"
                If UnEqmatrixFinal(1) = "-" Then msg = msg & UnEqMatrix(5) & " < x <" & UnEqMatrix(6) & vbNewLine : lblUnEqPL7.Text = "-"
                If UnEqmatrixFinal(2) = "-" Then msg = msg & UnEqMatrix(6) & " < x <" & UnEqMatrix(7) & vbNewLine : lblUnEqPL8.Text = "-"
                If UnEqmatrixFinal(3) = "-" Then msg = msg & UnEqMatrix(7) & " < x <" & UnEqMatrix(8) & vbNewLine : lblUnEqPL9.Text = "-"
                If UnEqmatrixFinal(4) = "-" Then msg = msg & UnEqMatrix(8) & " < x" & vbNewLine : lblUnEqPL10.Text = "-"
            ElseIf radUnEqBig.Checked = True Then
                If UnEqmatrixFinal(0) = "+" Then msg = msg & UnEqMatrix(5) & " > x" & vbNewLine : lblUnEqPL1.Text = "+"
                If UnEqmatrixFinal(1) = "+" Then msg = msg & UnEqMatrix(5) & " < x <" & UnEqMatrix(6) & vbNewLine : lblUnEqPL2.Text = "+"
                If UnEqmatrixFinal(2) = "+" Then msg = msg & UnEqMatrix(6) & " < x <" & UnEqMatrix(7) & vbNewLine : lblUnEqPL3.Text = "+"
                If UnEqmatrixFinal(3) = "+" Then msg = msg & UnEqMatrix(7) & " < x <" & UnEqMatrix(8) & vbNewLine : lblUnEqPL4.Text = "+"
                If UnEqmatrixFinal(4) = "+" Then msg = msg & UnEqMatrix(8) & " < x" & vbNewLine : lblUnEqPL5.Text = "+"
            End If
            lblUnEqOut.Text = msg
            ' The fourth sorted root goes to Label17, which is visible only in four-root mode.
            Label14.Text = UnEqMatrix(5)
            Label15.Text = UnEqMatrix(6)
            Label16.Text = UnEqMatrix(7)
            Label17.Text = UnEqMatrix(8)
        End If
    End Sub

    ''' <summary>
    ''' Four-root mode enables the fourth input and shows the labels for the fourth root and the
    ''' fifth interval.
    ''' </summary>
    Private Sub radUnEq4_Checked(ByVal sender As Object, ByVal e As System.EventArgs) Handles radUnEq4.CheckedChanged
        txtNull3.Enabled = True
        txtNull4.Enabled = True
        Label17.Visible = True
        lblUnEqPL5.Visible = True
        lblUnEqPL10.Visible = True

    End Sub

    ''' <summary>
    ''' Three-root mode disables the fourth input and hides the labels for the fourth root and the
    ''' fifth interval.
    ''' </summary>
    Private Sub radUnEq3_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radUnEq3.CheckedChanged
        txtNull3.Enabled = True
        txtNull4.Enabled = False
        Label17.Visible = False
        lblUnEqPL5.Visible = False
        lblUnEqPL10.Visible = False

    End Sub

    Private Sub radUnEq2_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtNull3.Enabled = False
        txtNull4.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears all ten sign labels and restores the root placeholders. The empty string it returns
    ''' is ignored by both callers.
    ''' </summary>
    Public Function CleanUnEq()

        lblUnEqPL1.Text = ""
        lblUnEqPL2.Text = ""
        lblUnEqPL3.Text = ""
        lblUnEqPL4.Text = ""
        lblUnEqPL5.Text = ""
        lblUnEqPL6.Text = ""
        lblUnEqPL7.Text = ""
        lblUnEqPL8.Text = ""
        lblUnEqPL9.Text = ""
        lblUnEqPL10.Text = ""
        Label14.Text = "X1"
        Label15.Text = "X2"
        Label16.Text = "X3"
        Label17.Text = "X4"
        Return ""
    End Function

    Private Sub btnUnEqDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnEqDel.Click
        CleanUnEq()
    End Sub

    ''' <summary>
    ''' Computes terms where a(i+1) = a(i) + N2*i^2 + N*i + X, starting from one known term at a
    ''' given position.
    ''' </summary>
    Private Sub btnNesCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNesCalc.Click
        txtNesOut.Text = ""
        For i = 0 To 100
            NesMatrix(i) = 0
        Next
        ' Both checks run, so two messages can appear before the combined test exits.
        If IsNumeric(txtNesA1N.Text) = False Then MsgBox("אנא הכנס את מיקומו של המספר הראשון הנתון") Else NesA1N = CDbl(txtNesA1N.Text)
        If IsNumeric(txtNesA1.Text) = False Then MsgBox("אנא הכנס את ערכו של המספר הראשון הנתון") Else NesA1 = CDbl(txtNesA1.Text)
        If IsNumeric(txtNesA1N.Text) = False Or IsNumeric(txtNesA1.Text) = False Then Exit Sub
        ' Empty or non-numeric coefficients become 0 and are written back to the box, so the user
        ' sees the value that was used.
        If IsNumeric(txtNesN2.Text) = False Then txtNesN2.Text = 0
        If IsNumeric(txtNesN.Text) = False Then txtNesN.Text = 0
        If IsNumeric(txtNesX.Text) = False Then txtNesX.Text = 0
        NesN2 = CDbl(txtNesN2.Text)
        NesN = CDbl(txtNesN.Text)
        NesX = CDbl(txtNesX.Text)

        ' The known value is placed at its own index in the array.
        NesMatrix(NesA1N) = NesA1
        NesAN = NesA1
        If NesA1N = 1 Then NesMatrix(1) = NesA1
        ' The forward pass fills up to index 100. With a1 = 1, N = 1 and the other coefficients 0,
        ' it gives a2 = 2, a3 = 4 and a4 = 7.
        For i = NesA1N To 99
            NesMatrix(i + 1) = NesMatrix(i) + (NesN2 * i ^ 2) + (NesN * i) + NesX
        Next
        MsgBox(NesMatrix(1))
        If NesA1N > 1 Then
            ' The backward pass inverts the rule, a(i) = a(i+1) - f(i), down to term 1. It starts
            ' at the known position and recomputes that term to the same value.
            For i = NesA1N To 1 Step -1
                NesMatrix(i) = NesMatrix(i + 1) - ((NesN2 * i ^ 2) + (NesN * i) + NesX)
            Next

        End If
        ' Terms are listed from 1 through eight places past the known position.
        For i = 1 To NesA1N + 8
            txtNesOut.Text = txtNesOut.Text & "a" & i & "= " & NesMatrix(i) & vbNewLine
        Next
    End Sub

    ''' <summary>
    ''' Cycles the visible picture through PictureBox6, PictureBox10, PictureBox11 and back to 6. If
    ''' none of them is visible, nothing changes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If PictureBox6.Visible = True Then
            PictureBox10.Visible = True
            PictureBox11.Visible = False
            PictureBox6.Visible = False
        ElseIf PictureBox10.Visible = True Then
            PictureBox10.Visible = False
            PictureBox11.Visible = True
            PictureBox6.Visible = False
        ElseIf PictureBox11.Visible = True Then
            PictureBox10.Visible = False
            PictureBox11.Visible = False
            PictureBox6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The animation runs while the About tab is entered and stops on Leave.
    ''' </summary>
    Private Sub tabAbout_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabAbout.Enter
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Only the input and output boxes are cleared. NesMatrix keeps its values until the next
    ''' calculation zeroes it.
    ''' </summary>
    Private Sub btnNesDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNesDel.Click
        txtNesN2.Text = ""
        txtNesN.Text = ""
        txtNesX.Text = ""
        txtNesA1N.Text = ""
        txtNesA1.Text = ""
        txtNesOut.Text = ""
    End Sub

    Private Sub GroupBox14_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox14.Enter

    End Sub

    Private Sub tabAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabAbout.Click

    End Sub

    Private Sub tabAbout_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabAbout.Leave
        Timer1.Enabled = False
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
End Class
End Namespace
