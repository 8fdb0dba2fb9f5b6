Public Class frmMath

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' CDbl so that + adds rather than joins the two strings; non-numeric text throws.
        txtAns.Text = CDbl(txtFirst.Text) + CDbl(txtSecond.Text)

    End Sub

    Private Sub btnSubt_Click(sender As Object, e As EventArgs) Handles btnSubt.Click
        txtAns.Text = txtFirst.Text - txtSecond.Text
    End Sub

    Private Sub btnMult_Click(sender As Object, e As EventArgs) Handles btnMult.Click
        txtAns.Text = txtFirst.Text * txtSecond.Text
    End Sub

    Private Sub btnDivide_Click(sender As Object, e As EventArgs) Handles btnDivide.Click
        ' Both strings convert to Double, so dividing by zero shows Infinity rather than throwing.
        txtAns.Text = txtFirst.Text / txtSecond.Text
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
