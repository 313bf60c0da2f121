Namespace Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Bounds are upper indices, so (11) gives 12 elements, 0 to 11, as in every table here.
    ''' </summary>
    Dim UnEqMatrix(11) As Double
    Dim UnEqMatrixZer(10) As Double
    Dim UnEqMatrixZone(5) As Double
    Dim UnEqmatrixFinal(6) As String
    Dim NesMatrix(100) As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
