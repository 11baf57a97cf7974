Public Class Form1

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub 'New

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Empty or non-numeric text throws, as does a sum outside Integer range; the sum becomes
        ' text implicitly.
        lblSum.Text = CType(txtFirstNumber.Text, Integer) + CType(txtSecondNumber.Text, Integer)

    End Sub

End Class
