' Declares, as one part of a partial Windows Forms class, the form's labels, buttons, picture
' boxes, timer, tab page and web browser, plus a set of private numeric, array and string fields.
' Because these are instance fields of one partial class, every member of the class in any of its
' parts reads and writes the same values. No part here assigns them, so their values depend on the
' order in which other members of the class run.
Namespace Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls' events
    ''' through Handles clauses, and Friend opens the fields to the whole assembly.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnProDel1 As System.Windows.Forms.Button
    Friend WithEvents picQuad6 As System.Windows.Forms.PictureBox
    Friend WithEvents picQuad5 As System.Windows.Forms.PictureBox
    Friend WithEvents picQuad2 As System.Windows.Forms.PictureBox
    Friend WithEvents picQuad4 As System.Windows.Forms.PictureBox
    Friend WithEvents picQuad3 As System.Windows.Forms.PictureBox
    Friend WithEvents picQuad1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblQuadX2 As System.Windows.Forms.Label
    Friend WithEvents lblQuadX1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblQuad6 As System.Windows.Forms.Label
    Friend WithEvents lblQuad3 As System.Windows.Forms.Label
    Friend WithEvents lblQuad1 As System.Windows.Forms.Label
    Friend WithEvents lblQuad5 As System.Windows.Forms.Label
    Friend WithEvents lblQuad2 As System.Windows.Forms.Label
    Friend WithEvents lblQuad4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch the other
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents tabNews As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents lblUnEqExp As System.Windows.Forms.Label
    Friend WithEvents lblNesExp As System.Windows.Forms.Label
    Friend WithEvents lblLinaerExp As System.Windows.Forms.Label

    'VARIABLE DEFENITION
    'A Varibles are defined for all general programming categories
    Private a As Double
    ''' <summary>
    ''' Double fields start at 0 until assigned, so any formula that reads one before it is set
    ''' works with zero, and a division by it yields Infinity or NaN rather than an exception.
    ''' </summary>
    Private b As Double
    Private c As Double
    Private ergebnis1 As Double
    Private ergebnis2 As Double
    Private det As Double
    Private des As Double
    Private rad As Double
    Private dia As Double
    Private cir As Double
    Private area As Double
    Private pi As Double
    Private var As Double
    Private alpha As Double
    Private radBig As Double
    Private radSmall As Double
    Private a1 As Double
    Private d As Double
    Private q As Double
    Private n As Double
    Private AN As Double
    Private SN As Double
    Private counter As Double
    Private hidden As Double
    Private options As Double
    Private statN As Double
    Private statK As Double
    Private NFac As Double
    Private KFac As Double
    Private KNFac As Double
    Private berP As Double
    Private berN As Double
    Private berK As Double
    Private berP1 As Double
    Private berPOut As Double
    Private triAlpha As Double
    Private triBeta As Double
    Private triGamma As Double
    Private triArea As Double
    Private triA As Double
    Private triB As Double
    Private triC As Double
    Private triAngle As Double
    Private triCount As Double
    Private triP As Double
    Private triQ As Double
    Private triH As Double
    ''' <summary>
    ''' Integer fields default to 0, and being instance fields, their values carry over from one
    ''' call to the next instead of being reset.
    ''' </summary>
    Private i As Integer
    Private j As Integer
    Private k As Integer
    Private m As Integer
    ''' <summary>
    ''' Stays Nothing until allocated, so it must be sized before any element is indexed. Its Object
    ''' elements hold numbers as boxed values.
    ''' </summary>
    Private matrix As Object(,)
    Private matrixDet As Object()
    Private matrixRes As Object()
    Private tmpNum As Object
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Private msg As String
    Private NesA1 As Double
    Private NesAN As Double
    Private AN1 As Double
    Private NesN2 As Double
    Private NesN As Double
    Private NesX As Double
    Private NesA1N As Double

End Class
End Namespace
