Public Class BillSplitFormTests

    ' The form as the program starts it: shown, so that its Load fills the list.
    Private Function ShownForm() As BillSplitForm
        Dim form As New BillSplitForm()
        form.Show()
        Return form
    End Function

    Private Function Names(form As BillSplitForm) As String
        Return String.Join(",", form.cboPersonName.Items.Cast(Of String)())
    End Function

    <Fact>
    Public Sub StartShowsSortedNamesAndLogo()
        Dim form = ShownForm()
        Assert.Equal("Anne,James,Zach", Names(form))
        Assert.NotNull(form.picbxLogo.Image)
        form.Close()
    End Sub

End Class
