' Drives Form1 as a user would: type ages, click "Who do you like?", enter an age box.
Public Class Form1Tests

    ''' <summary>
    ''' Builds the exact expected verdict as seven lines; the last line has no trailing vbCrLf, and
    ''' the older name appears twice while the other appears once.
    ''' </summary>
    Private Shared Function Says(ByVal oldest As String, ByVal kid As String) As String
        Return "Oldies are goodies." & vbCrLf & "I like old people." & vbCrLf &
            oldest & " is oldest." & vbCrLf & oldest & " is wiser." & vbCrLf &
            kid & " is just a kid." & vbCrLf & "That is how I see it." & vbCrLf & "Do you agree?"
    End Function

    Private Shared Function Shown(ByVal bob As String, ByVal jim As String) As Form1
        Dim form As New Form1
        form.Show()
        ' Processes pending window messages so the form has finished showing before the ages are
        ' typed in.
        Application.DoEvents()
        form.txtBob.Text = bob
        form.txtJim.Text = jim
        Return form
    End Function

    <Fact>
    Public Sub OlderBobGetsTheBobLinesAndASecondClickAppends()
        Using form = Shown("40", "25")
            form.btnWho.PerformClick()
            Assert.Equal(Says("Bob", "Jim"), form.txtOut.Text)
            form.btnWho.PerformClick()
            ' Because Says ends without a line break, the second block must run straight on after
            ' "Do you agree?", which proves the text is appended rather than replaced.
            Assert.Equal(Says("Bob", "Jim") & Says("Bob", "Jim"), form.txtOut.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("25", "40")>
    <InlineData("30", "30")>
    Public Sub OlderJimOrATieGetsTheJimLines(ByVal bob As String, ByVal jim As String)
        ' The 30/30 case expects the Jim lines, so Bob gets the Bob lines only when his age is
        ' strictly greater.
        Using form = Shown(bob, jim)
            form.btnWho.PerformClick()
            Assert.Equal(Says("Jim", "Bob"), form.txtOut.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnteringAnAgeBoxClearsItAndTheOutputOnly()
        Using form = Shown("40", "25")
            form.btnWho.PerformClick()
            form.txtJim.Focus()
            ' Lets the focus change deliver its enter event before the boxes are checked.
            Application.DoEvents()
            Assert.Equal(New String() {"40", "", ""}, {form.txtBob.Text, form.txtJim.Text, form.txtOut.Text})

            form.txtJim.Text = "25"
            form.btnWho.PerformClick()
            form.txtBob.Focus()
            Application.DoEvents()
            ' Entering the Bob box must clear Bob and the output but keep Jim's retyped 25.
            Assert.Equal(New String() {"", "25", ""}, {form.txtBob.Text, form.txtJim.Text, form.txtOut.Text})
        End Using
    End Sub

    <Theory>
    <InlineData("", "25")>
    <InlineData("40", "forty")>
    Public Sub ABadAgeAsksForNumbersInsteadOfTheLines(ByVal bob As String, ByVal jim As String)
        Using form = Shown(bob, jim)
            form.btnWho.PerformClick()
            ' An empty age and a non-numeric one both expect this single line and none of the
            ' verdict lines.
            Assert.Equal("Please type Bob's and Jim's ages as numbers." & vbCrLf, form.txtOut.Text)
        End Using
    End Sub
End Class
