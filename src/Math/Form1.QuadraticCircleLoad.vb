' Solves a quadratic ax²+bx+c from three text boxes, and derives a circle's radius, diameter, area
' and circumference from any one of them. The load handler sets the shared pi field that the
' circle calculation reads. The quadratic handler writes the shared fields a, b, c, des and the
' two rounded roots, then uses them for the factored form, vertex, sign labels and pictures. The
' two clear buttons reset their own inputs and outputs.
Imports System.Math

Namespace Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        picQuad1.Visible = False
        picQuad2.Visible = False
        picQuad3.Visible = False
        picQuad4.Visible = False
        picQuad5.Visible = False
        picQuad6.Visible = False
        lblQuad1.Text = ""
        lblQuad3.Text = ""
        lblQuad5.Text = ""
        lblQuad4.Text = ""
        lblQuad6.Text = ""
        lblQuad2.Text = ""
        ' OrElse skips CDbl unless all three boxes hold numbers, so CDbl never sees bad text. a
        ' must not be zero because every root and vertex formula divides by 2a.
        If IsNumeric(txtA.Text) = False Or IsNumeric(txtB.Text) = False Or IsNumeric(txtC.Text) = False OrElse CDbl(txtA.Text) = 0 Then
            MsgBox("הערך לא חוקי")
            Exit Sub
        End If
        ' This implicit String-to-Double conversion uses the current culture's number format, as
        ' IsNumeric above does.
        a = txtA.Text
        b = txtB.Text
        c = txtC.Text
        ' det is the square root of the discriminant, and des is the discriminant itself. Roots
        ' are rounded to three decimals. For a=1, b=-2, c=-3: des=16, det=4, ergebnis1=3,
        ' ergebnis2=-1.
        det = Sqrt((b ^ 2) - 4 * a * c)
        des = (b ^ 2) - 4 * a * c
        ergebnis1 = System.Math.Round((-b + det) / (2 * a), 3)
        ergebnis2 = System.Math.Round((-b - det) / (2 * a), 3)
        lblX2.Text = ergebnis1
        lblX1.Text = ergebnis2
        ' A zero discriminant gives one double root, so a single squared factor is shown. For a=1,
        ' b=-4, c=4 this reads "1 (x -2)²".
        If des = 0 Then
            If ergebnis1 < 0 Then
                lblQuadTrinom.Text = a & " (x+ " & -ergebnis1 & ")²"
            Else
                lblQuadTrinom.Text = a & " (x " & -ergebnis1 & ")²"
            End If
        ElseIf des < 0 Then
            MsgBox("אין אפסים")
        Else
            ' A positive root, once negated, brings its own minus sign into the text. A
            ' non-positive root gets an explicit "+". The example a=1, b=-2, c=-3 takes the inner
            ' Else and shows "1 (x -3)(x + 1) = 0".
            If ergebnis1 > 0 Then
                If ergebnis2 > 0 Then
                    lblQuadTrinom.Text = a & " (x " & -ergebnis1 & ")(x " & -ergebnis2 & ") = 0"
                Else
                    lblQuadTrinom.Text = a & " (x " & -ergebnis1 & ")(x + " & -ergebnis2 & ") = 0"
                End If
            Else
                If ergebnis2 > 0 Then
                    lblQuadTrinom.Text = a & " (x + " & -ergebnis1 & ")(x " & -ergebnis2 & ") = 0"
                Else
                    lblQuadTrinom.Text = a & " (x + " & -ergebnis1 & ")(x + " & -ergebnis2 & ") = 0"
                End If
            End If
        End If
            If a < 0 Then
                lblQuadMinMax.Text = "מקסימום"
            Else
                lblQuadMinMax.Text = "מינימום"
            End If
            ' The vertex is (-b/2a, (4ac-b²)/4a). Because VB applies ^ before unary minus, -b^2
            ' equals -(b²). The example gives (1 , -4).
            lblQuadKodkod.Text = "(" & -b / (2 * a) & " , " & ((-b ^ 2) + 4 * a * c) / (4 * a) & ")"
            ' a is nonzero and des is exactly one of positive, zero or negative, so exactly one of
            ' the six pictures becomes visible.
            If des > 0 And a > 0 Then
                picQuad1.Visible = True
            End If
            If des = 0 And a > 0 Then
                picQuad2.Visible = True
            End If
            If des < 0 And a > 0 Then
                picQuad3.Visible = True
            End If
            If des > 0 And a < 0 Then
                picQuad4.Visible = True
            End If
            If des = 0 And a < 0 Then
                picQuad5.Visible = True
            End If
            If des < 0 And a < 0 Then
                picQuad6.Visible = True
            End If
            lblQuadX1.Text = System.Math.Min(ergebnis1, ergebnis2)
            lblQuadX2.Text = System.Math.Max(ergebnis1, ergebnis2)
            ' Sign labels are set only when there are two distinct roots. In every other case they
            ' stay blank from the reset at the top.
            If a > 0 And des > 0 Then
                lblQuad1.Text = "+"
                lblQuad3.Text = "+"
                lblQuad5.Text = "-"
        ElseIf a < 0 And des > 0 Then
            lblQuad4.Text = "-"
            lblQuad6.Text = "-"
            lblQuad2.Text = "+"
        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        txtA.Text = ""
        txtB.Text = ""
        txtC.Text = ""
        lblX2.Text = ""
        lblX1.Text = ""
        lblQuadTrinom.Text = ""
        lblQuad1.Text = ""
        lblQuad2.Text = ""
        lblQuad3.Text = ""
        lblQuad4.Text = ""
        lblQuad5.Text = ""
        lblQuad6.Text = ""
        picQuad1.Visible = False
        picQuad2.Visible = False
        picQuad3.Visible = False
        picQuad4.Visible = False
        picQuad5.Visible = False
        picQuad6.Visible = False
    End Sub

    Private Sub btnCalcCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If IsNumeric(txtVar.Text) = False Then
            MsgBox("אנא בדוק את הנתונים שלך והכנס מספר חוקי")
            Exit Sub
        End If
        If radRadius.Checked = False And radDia.Checked = False And radArea.Checked = False And radCir.Checked = False Then
            MsgBox("Please check your input")
            Exit Sub
        End If
        ' This uses the same culture-dependent conversion as the quadratic inputs.
        var = txtVar.Text
        ' Each branch first obtains the radius and then derives the other values from it. A radius
        ' of 2 gives diameter 4, and both area and circumference come to about 12.566. An area of
        ' 12.566 gives back a radius of Sqrt(12.566/pi)≈2.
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
            rad = Sqrt(area / pi)
            dia = rad * 2
            cir = 2 * pi * rad
        Else
            cir = var
            rad = cir / (2 * pi)
            area = pi * rad ^ 2
            dia = rad * 2
        End If
        lblRad.Text = rad
        lblDia.Text = dia
        lblArea.Text = area
        lblCir.Text = cir
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        ' pi must be set here before any circle calculation reads it.
        pi = System.Math.PI
        hidden = 0
        lblA.Text = "a " & Chr(135) & "0"
        ' When the current month number is greater than six, a message is shown and End terminates
        ' the whole application.
        If Month(Now()) > 6 Then
            MsgBox("תקופת הניסיון הסתיימה" & vbNewLine & "בבקשה תוריד את הגרסה החדשה מהאתר שלי" & vbNewLine & "http://www.mathsite.example")
            End
        End If
    End Sub

    Private Sub btnDelCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelCircle.Click
        lblRad.Text = ""
        lblDia.Text = ""
        lblArea.Text = ""
        lblCir.Text = ""
        txtVar.Text = ""
    End Sub

    ''' <summary>
    ''' This handler runs whenever radAri's checked state changes, including when it becomes
    ''' unchecked, and it always writes the "d" captions. radGeo's handler does the same with "q".
    ''' </summary>
    Private Sub radAri_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAri.CheckedChanged
        lblDQ.Text = "d="
        radCalcDQ.Text = "d"
        lblStrOutDQ.Text = "d="
    End Sub

    Private Sub radGeo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGeo.CheckedChanged
        lblDQ.Text = "q="
        radCalcDQ.Text = "q"
        lblStrOutDQ.Text = "q="
    End Sub

End Class
End Namespace
