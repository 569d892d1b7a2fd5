' Reads two ages typed into text boxes and, on a button click, appends a fixed verdict to an
' output box. Main starts the form. Entering either input box clears that box and the output, so
' each new entry starts with an empty transcript.
Option Strict On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnWho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWho.Click
        Dim intBob, intJim As Integer

        ' CInt throws on empty or non-numeric text, so ask for numbers; it rounds halves to even, so 2.5 becomes 2.
        Try
            intBob = CInt(txtBob.Text)
            intJim = CInt(txtJim.Text)
        Catch ex As InvalidCastException
            txtOut.AppendText("Please type Bob's and Jim's ages as numbers." & ControlChars.NewLine)
            ' Return skips the verdict, so after bad input only the prompt is shown.
            Return
        End Try

        ' Text is appended, not replaced, so repeated clicks pile up until an input box is
        ' entered.
        txtOut.AppendText("Oldies are goodies." & ControlChars.NewLine)
        txtOut.AppendText("I like old people." & ControlChars.NewLine)

        ' Equal ages take the Else branch, so 30 and 30 reports Jim as oldest.
        If intBob > intJim Then
            txtOut.AppendText("Bob is oldest." & ControlChars.NewLine)
            txtOut.AppendText("Bob is wiser." & ControlChars.NewLine)
            txtOut.AppendText("Jim is just a kid." & ControlChars.NewLine)
        Else
            txtOut.AppendText("Jim is oldest." & ControlChars.NewLine)
            txtOut.AppendText("Jim is wiser." & ControlChars.NewLine)
            txtOut.AppendText("Bob is just a kid." & ControlChars.NewLine)
        End If
        txtOut.AppendText("That is how I see it." & ControlChars.NewLine)
        ' This line has no newline, so another click's first line runs on after it.
        txtOut.AppendText("Do you agree?")
    End Sub

    Private Sub txtBob_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBob.Enter
        txtBob.Clear()
        txtOut.Clear()
    End Sub

    Private Sub txtJim_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJim.Enter
        txtJim.Clear()
        txtOut.Clear()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
