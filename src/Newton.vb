' Solves x³ + x − 1 = 0 by Newton's iteration from a start value and tolerance typed by the user,
' showing the root in the label or any parse error in a message box.
Imports System.Math
Public Class Newton
    Private Sub SolveButton_Click(sender As Object, e As EventArgs) Handles SolveButton.Click
        Try
            Dim x0 As Double = Double.Parse(TextBoxX0.Text)
            Dim f As Func(Of Double, Double) = Function(x) x * x * x + x - 1
            Dim epsilon As Double = Double.Parse(TextBoxEpsilon.Text)
            Dim result As Double = NewtonMethod(f, x0, epsilon)
            ResultLabel.Text = "La solution est : " & result.ToString()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function NewtonMethod(f As Func(Of Double, Double), x0 As Double, epsilon As Double) As Double
        Dim x As Double = x0
        Dim dfdx As Double
        Dim maxIterations As Integer = 1000
        Dim iteration As Integer = 0

        While iteration < maxIterations
            ' Forward-difference slope with step epsilon, which also serves as the stopping
            ' tolerance; e.g. from x0 = 1, f(1) = 1 and slope ≈ 4 give next x ≈ 0.75.
            dfdx = (f(x + epsilon) - f(x)) / epsilon
            x -= f(x) / dfdx

            If Abs(f(x)) < epsilon Then
                Exit While
            End If

            iteration += 1
        End While

        ' Reached either once |f(x)| < epsilon or after 1000 steps, with no sign of which.
        Return x
    End Function
End Class
