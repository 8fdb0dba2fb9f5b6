''' <summary>
''' Drives frmMath as a user would: text goes into boxes by control name, buttons are clicked, and
''' the answer box is read back. Each Answer call builds and disposes its own form, so no state
''' carries between cases. The startup test instead runs the built assembly under mono.
''' </summary>
Public Class frmMathTests

    ' Shows the Math form, fills both boxes, clicks the named button and returns the answer box.
    Private Shared Function Answer(button As String, first As String, second As String) As String
        Using form As New frmMath()
            ' The form is shown first because PerformClick raises Click only on a control that can
            ' be selected.
            form.Show()
            form.Controls("txtFirst").Text = first
            form.Controls("txtSecond").Text = second
            CType(form.Controls(button), Button).PerformClick()
            Return form.Controls("txtAns").Text
        End Using
    End Function

    <Fact>
    Public Sub StartOpensTheProgramAndItStaysRunning()
        Using program = System.Diagnostics.Process.Start("mono", """" & GetType(frmMath).Assembly.Location & """")
            ' A false result means the program is still running after five seconds, and the kill
            ' stops it lingering after the test.
            Dim ended = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended)
        End Using
    End Sub

    <Theory>
    <InlineData("btnAdd", "9.5")>
    <InlineData("btnSubt", "4.5")>
    <InlineData("btnMult", "17.5")>
    <InlineData("btnDivide", "2.8")>
    Public Sub EachButtonShowsItsAnswer(button As String, expected As String)
        ' With 7 and 2.5 the expected answers are the sum 9.5, the difference 4.5, the product
        ' 17.5 and the quotient 2.8.
        Assert.Equal(expected, Answer(button, "7", "2.5"))
    End Sub

    <Fact>
    Public Sub CloseClosesAndDisposesTheForm()
        ' There is no Using here because the close button itself is expected to dispose the form.
        Dim form As New frmMath()
        form.Show()
        CType(form.Controls("btnClose"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DivideByZeroShowsInfinity()
        Assert.Equal("Infinity", Answer("btnDivide", "5", "0"))
    End Sub

    <Theory>
    <InlineData("btnAdd", "abc", "4")>
    <InlineData("btnSubt", "", "4")>
    <InlineData("btnMult", "4", "")>
    <InlineData("btnDivide", "4", "x")>
    Public Sub EmptyOrNonNumericTextAsksForNumbers(button As String, first As String, second As String)
        Assert.Equal("Enter a number in both boxes.", Answer(button, first, second))
    End Sub
End Class
