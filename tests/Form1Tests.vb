Imports System.Drawing
Imports System.Windows.Forms
Imports AverageThreeNumbers
Imports Xunit

' Drives Form1 as the program runs it: shown, so Load runs, and fed through the boxes' Text.
Public Class Form1Tests

    Private Shared Function Box(ByVal form As Form1, ByVal name As String) As Control
        Return form.Controls(name)
    End Function

    <Fact>
    Public Sub StartFlagsTheEmptyBoxes()
        Using form As New Form1
            form.Show()
            For Each name In {"one", "two", "three"}
                Assert.Equal(Color.Red, Box(form, name).BackColor)
            Next
            Assert.Equal("Can't add things that aren't numbers.", Box(form, "answer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TypingThreeNumbersShowsTheirAverage()
        Using form As New Form1
            form.Show()
            Box(form, "one").Text = "1"
            Box(form, "two").Text = "2"
            Box(form, "three").Text = "4"
            Assert.Equal("2.33333333333333", Box(form, "answer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongBoxTurnsRedUntilItParses()
        Using form As New Form1
            form.Show()
            Box(form, "one").Text = "1"
            Box(form, "two").Text = "x"
            Box(form, "three").Text = "4"
            Assert.Equal(Color.White, Box(form, "one").BackColor)
            Assert.Equal(Color.Red, Box(form, "two").BackColor)
            Assert.Equal(Color.White, Box(form, "three").BackColor)
            Assert.Equal("Can't add things that aren't numbers.", Box(form, "answer").Text)

            Box(form, "two").Text = "7"
            Assert.Equal(Color.White, Box(form, "two").BackColor)
            Assert.Equal("4", Box(form, "answer").Text)
        End Using
    End Sub
End Class
