Option Strict On
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

   ''' <summary>
   ''' Both operands are String, so + concatenates: entering 2 and 3 displays 23, not 5.
   ''' </summary>
   Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
      'joins the two entries as text and displays the result
      lblSum.Text = txtFirstNumber.Text + txtSecondNumber.Text

   End Sub

End Class
