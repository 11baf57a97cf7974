Partial Public Class Form1

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Empty or non-numeric text, or a number or sum outside Integer range, can't be converted:
        ' its message is shown instead. The sum becomes text implicitly.
        Try
            lblSum.Text = CType(txtFirstNumber.Text, Integer) + CType(txtSecondNumber.Text, Integer)
        Catch ex As InvalidCastException
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Catch ex As OverflowException
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
