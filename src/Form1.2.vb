Partial Public Class Form1

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Empty or non-numeric text throws, as does a sum outside Integer range; the sum becomes
        ' text implicitly.
        lblSum.Text = CType(txtFirstNumber.Text, Integer) + CType(txtSecondNumber.Text, Integer)

    End Sub

End Class
