Public Class Form1Tests

    ' Types the two entries into a shown Form1, clicks "Add the numbers" and reads the Result label.
    Private Shared Function Add(ByVal first As String, ByVal second As String) As String
        Using form As New TypeConversion.Form1()
            form.Show()
            form.Controls("txtFirstNumber").Text = first
            form.Controls("txtSecondNumber").Text = second
            CType(form.Controls("btnAdd"), Button).PerformClick()
            Return form.Controls("lblSum").Text
        End Using
    End Function

    <Fact>
    Public Sub AddShowsTheSumOfTheTwoEntries()
        Assert.Equal("5", Add("2", "3"))
    End Sub

    <Fact>
    Public Sub AddThrowsOnAnEmptyEntryAndOnASumBeyondInteger()
        Assert.Throws(Of InvalidCastException)(Function() Add("", "3"))
        Assert.Throws(Of OverflowException)(Function() Add("2147483647", "1"))
    End Sub

End Class
