Imports System.Drawing
Imports System.Windows.Forms
Imports AverageThreeNumbers
Imports Xunit

' Drives Form1 as the program runs it: shown, so Load runs, and fed through the boxes' Text.
Public Class Form1Tests

    ''' <summary>
    ''' Looks only among the form's direct child controls by Name; an unknown name returns Nothing,
    ''' so a renamed box fails the test with a NullReferenceException.
    ''' </summary>
    Private Shared Function Box(ByVal form As Form1, ByVal name As String) As Control
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' Fills the boxes in the order one, two, three, so the assertions that follow see only the
    ''' state after the third box is set.
    ''' </summary>
    Private Shared Sub TypeInto(ByVal form As Form1, ByVal first As String, ByVal second As String, ByVal third As String)
        Box(form, "one").Text = first
        Box(form, "two").Text = second
        Box(form, "three").Text = third
    End Sub

    <Fact>
    Public Sub StartFlagsTheEmptyBoxes()
        Using form As New Form1
            ' Shown before any assertion so that Load has already run, with all three boxes still
            ' empty.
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
            TypeInto(form, "1", "2", "4")
            ' (1 + 2 + 4) / 3 = 7 / 3, expected as text to 15 significant digits.
            Assert.Equal("2.33333333333333", Box(form, "answer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongBoxTurnsRedUntilItParses()
        Using form As New Form1
            form.Show()
            TypeInto(form, "1", "x", "4")
            ' Only the box that fails to parse turns red; the boxes that hold numbers stay white.
            Assert.Equal(Color.White, Box(form, "one").BackColor)
            Assert.Equal(Color.Red, Box(form, "two").BackColor)
            Assert.Equal(Color.White, Box(form, "three").BackColor)
            Assert.Equal("Can't add things that aren't numbers.", Box(form, "answer").Text)

            ' Replacing "x" with "7" gives (1 + 7 + 4) / 3 = 4, which is expected as "4" with no
            ' decimal part.
            Box(form, "two").Text = "7"
            Assert.Equal(Color.White, Box(form, "two").BackColor)
            Assert.Equal("4", Box(form, "answer").Text)
        End Using
    End Sub
End Class
