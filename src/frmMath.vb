''' <summary>
''' Four-function calculator form: each button handler converts the two input boxes to numbers,
''' writes the result to the answer box, and shows a prompt instead when either box can't be
''' converted.
''' </summary>
Public Class frmMath

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' CDbl so that + adds rather than joins the two strings; empty or non-numeric text asks for numbers.
        Try
            txtAns.Text = CDbl(txtFirst.Text) + CDbl(txtSecond.Text)
        Catch ex As InvalidCastException
            txtAns.Text = "Enter a number in both boxes."
        End Try

    End Sub

    Private Sub btnSubt_Click(sender As Object, e As EventArgs) Handles btnSubt.Click
        Try
            ' Unlike +, the - operator converts both strings to Double on its own, so no CDbl is
            ' needed; blank text still throws InvalidCastException.
            txtAns.Text = txtFirst.Text - txtSecond.Text
        Catch ex As InvalidCastException
            txtAns.Text = "Enter a number in both boxes."
        End Try
    End Sub

    Private Sub btnMult_Click(sender As Object, e As EventArgs) Handles btnMult.Click
        Try
            ' Multiplication converts both strings implicitly, the same way subtraction does.
            txtAns.Text = txtFirst.Text * txtSecond.Text
        Catch ex As InvalidCastException
            txtAns.Text = "Enter a number in both boxes."
        End Try
    End Sub

    Private Sub btnDivide_Click(sender As Object, e As EventArgs) Handles btnDivide.Click
        Try
            ' / works in Double, so a zero second box throws nothing: 5 / 0 gives infinity and 0 /
            ' 0 gives NaN.
            txtAns.Text = txtFirst.Text / txtSecond.Text
        Catch ex As InvalidCastException
            txtAns.Text = "Enter a number in both boxes."
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
