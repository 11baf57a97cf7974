Public Class Form1Tests

    ' Message boxes that a click opened and the helper below closed.
    Private Messages As Integer

    ' Types the two entries into a shown Form1, clicks "Add the numbers" and reads the Result label;
    ' a timer closes and counts any message box that the click opens.
    Private Function Add(ByVal first As String, ByVal second As String) As String
        Using form As New TypeConversion.Form1(), closer As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If open IsNot form Then Messages += 1 : open.Close()
                                        Next
                                    End Sub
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
        Assert.Equal(0, Messages)
    End Sub

    <Fact>
    Public Sub AddShowsAMessageForAnEmptyEntryAndForASumBeyondInteger()
        Assert.Equal("", Add("", "3"))
        Assert.Equal("", Add("2147483647", "1"))
        Assert.Equal(2, Messages)
    End Sub

End Class
