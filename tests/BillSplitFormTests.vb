''' <summary>
''' Tests drive BillSplitForm only through its controls, pressing buttons with PerformClick and then
''' checking the labels, the text box and the name list. Each test starts from its own shown form
''' from ShownForm, so the starting names are always Anne, James and Zach. Error paths go through
''' ErrorCaption, which expects the click to raise a box titled "Input Error" and closes it so the
''' test can go on.
''' </summary>
Public Class BillSplitFormTests

    ' The form as the program starts it: shown, so that its Load fills the list.
    Private Function ShownForm() As BillSplitForm
        Dim form As New BillSplitForm()
        form.Show()
        Return form
    End Function

    ' Clicks a button whose handler should show an error box, closes that box, and returns its caption.
    Private Function ErrorCaption(button As Button) As String
        Dim caption As String = Nothing
        ' The timer is started before the click because PerformClick does not return while a modal
        ' box is open, and its Tick can still run inside that box's message loop; if no window
        ' titled "Input Error" is found, caption stays Nothing and the caller's assertion fails.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If open.Text = "Input Error" Then
                                               caption = open.Text
                                               open.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return caption
    End Function

    Private Function Names(form As BillSplitForm) As String
        ' Items are joined with bare commas, so the expected strings check both the names and
        ' their order.
        Return String.Join(",", form.cboPersonName.Items.Cast(Of String)())
    End Function

    <Fact>
    Public Sub StartShowsSortedNamesAndLogo()
        Dim form = ShownForm()
        Assert.Equal("Anne,James,Zach", Names(form))
        Assert.NotNull(form.picbxLogo.Image)
        form.Close()
    End Sub

    <Fact>
    Public Sub CalculateSplitsTheTotalAmongEveryName()
        Dim form = ShownForm()
        form.txtAmount.Text = "100"
        form.cboPersonName.SelectedIndex = 0
        form.btnCalc.PerformClick()
        ' 100 split among three names is 33.33 each, and the double check shows 33.33 times 3,
        ' which is 99.99; both are formatted with the current culture's "C" to match the form.
        Assert.Equal(33.33D.ToString("C"), form.lblEachPay.Text)
        Assert.Equal(99.99D.ToString("C"), form.lblDoubleCheck.Text)
        Assert.True(form.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub CalculateRefusesBadInput()
        Dim form = ShownForm()
        form.cboPersonName.SelectedIndex = 0
        ' An empty, non-numeric, zero or negative amount must each be refused.
        For Each amount In {"", "abc", "0", "-5"}
            form.txtAmount.Text = amount
            Assert.Equal("Input Error", ErrorCaption(form.btnCalc))
        Next
        form.txtAmount.Text = "100"
        ' A valid amount with no name selected is still refused, and the result labels stay empty.
        form.cboPersonName.SelectedIndex = -1
        Assert.Equal("Input Error", ErrorCaption(form.btnCalc))
        Assert.Equal("", form.lblEachPay.Text)
        Assert.Equal("", form.lblDoubleCheck.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AddNameJoinsTheListInSortedPlace()
        Dim form = ShownForm()
        form.cboPersonName.Text = "Bob"
        form.btnAddName.PerformClick()
        Assert.Equal("Anne,Bob,James,Zach", Names(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub AddNameRefusesEmptyAndDuplicateNames()
        Dim form = ShownForm()
        ' "anne" differs from "Anne" only in case, so it is expected to count as a duplicate.
        For Each name In {"", "anne"}
            form.cboPersonName.Text = name
            Assert.Equal("Input Error", ErrorCaption(form.btnAddName))
        Next
        Assert.Equal("Anne,James,Zach", Names(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteNameRemovesTheSelectedName()
        Dim form = ShownForm()
        ' Index 1 of the sorted list is James.
        form.cboPersonName.SelectedIndex = 1
        form.btnDeleteName.PerformClick()
        Assert.Equal("Anne,Zach", Names(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteNameRefusesWithoutSelection()
        Dim form = ShownForm()
        Assert.Equal("Input Error", ErrorCaption(form.btnDeleteName))
        Assert.Equal("Anne,James,Zach", Names(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub ClearEmptiesAmountAndSelectionButKeepsNames()
        Dim form = ShownForm()
        form.txtAmount.Text = "100"
        form.cboPersonName.SelectedIndex = 0
        form.btnClear.PerformClick()
        Assert.Equal("", form.txtAmount.Text)
        Assert.Equal(-1, form.cboPersonName.SelectedIndex)
        Assert.Equal("Anne,James,Zach", Names(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim form = ShownForm()
        form.btnExit.PerformClick()
        ' Closing a shown, non-modal form disposes it, so no Close call follows.
        Assert.True(form.IsDisposed)
    End Sub

End Class
