Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Sets the system default generator
        RanSetRan("Default")

        ' Generates a Uniform random number between 0 and 1
        Dim D As Double
        D = DRanU()

        Text1.Text = CStr(D)
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' Log-Gamma of a constant
        Dim D As Double
        Try
            D = CDbl(Text2.Text)
            D = DLogGamma(D)

            ' Log Gamma of 0.1 is 2.25271265173421
            Text2.Text = CStr(D)
        Catch ex As System.Exception
            ' Text that is no number, or a library that can't be loaded. Overwrite previous value.
            Text2.Text = "failed"
        End Try
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' Inversion of a matrix
        Dim M(4) As Double
        ' Text3 and Text4 form the top row and Text5 and Text6 the bottom row. Row or column
        ' storage order doesn't change the result: the defaults 1, 0, 2, 3 come back as 1, 0,
        ' -0.667, 0.333.
        M(0) = CDbl(Text3.Text)
        M(1) = CDbl(Text4.Text)
        M(2) = CDbl(Text5.Text)
        M(3) = CDbl(Text6.Text)

        Dim P As IntPtr
        Dim Inverted As Integer
        P = MatAllocBlock(2, 2)

        ' Copy double matrix to C Matrix block
        MatCopyVecr(P, M, 2, 2)

        ' Inverts the matrix.
        Inverted = IInvert(P, 2)

        ' Copy C matrix back to Double matrix.
        VecrCopyMat(M, P, 2, 2)

        ' Free the block only after VecrCopyMat has read it back. P must not be used after this
        ' line.
        MatFreeBlock(P)

        ' A singular matrix has no inverse. Overwrite the entries, as DLogGamma does on failure.
        If Inverted = 0 Then
            Text3.Text = "failed"
            Text4.Text = "failed"
            Text5.Text = "failed"
            Text6.Text = "failed"
            Exit Sub
        End If

        Text3.Text = CStr(M(0))
        Text4.Text = CStr(M(1))
        Text5.Text = CStr(M(2))
        Text6.Text = CStr(M(3))
    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        ' Calculates the auto-covariance function.
        Dim S(6) As Double
        Dim A(6) As Double
        S(0) = 1
        S(1) = 2
        S(2) = 3
        S(3) = 0
        S(4) = 1
        S(5) = 4
        IGetAcf(S, 6, 2, A, 0)
        Text7.Text = CStr(A(0))
        Text8.Text = CStr(A(1))
    End Sub
End Class
