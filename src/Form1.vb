''' <summary>
''' Keeps a running mean of three text boxes. The form's Load event and each box's TextChanged event
''' call computeAverage, which parses all three boxes again every time. Any box that fails to parse
''' turns red, and the answer then shows a message instead of the mean.
''' </summary>
Public Class Form1

    Private Sub one_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles one.TextChanged
        computeAverage()
    End Sub

    Private Sub two_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles two.TextChanged
        computeAverage()
    End Sub

    Private Sub three_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles three.TextChanged
        computeAverage()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the form first loads, any empty box fails to parse, so it starts red.
        computeAverage()
    End Sub

    Sub computeAverage()
        Dim firstNum As Double
        Dim secondNum As Double
        Dim thirdNum As Double
        Dim errorInInput As Boolean = False
        Try
            ' Resetting to white before parsing clears the red left by an earlier bad entry. Only
            ' FormatException is caught.
            one.BackColor = Color.White
            firstNum = Double.Parse(one.Text)
        Catch e As FormatException
            one.BackColor = Color.Red
            errorInInput = True
        End Try
        Try
            two.BackColor = Color.White
            secondNum = Double.Parse(two.Text)
        Catch e As FormatException
            two.BackColor = Color.Red
            errorInInput = True
        End Try
        Try
            three.BackColor = Color.White
            thirdNum = Double.Parse(three.Text)
        Catch e As FormatException
            three.BackColor = Color.Red
            errorInInput = True
        End Try
        If errorInInput = False Then
            ' For example, 1, 2 and 6 give 9 / 3 = 3, and the Double is implicitly converted to
            ' text.
            answer.Text = (firstNum + secondNum + thirdNum) / 3
        Else
            answer.Text = "Can't add things that aren't numbers."
        End If
    End Sub
End Class
