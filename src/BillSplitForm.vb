Public Class BillSplitForm

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Only the selection and the amount are reset; the names stay on the list.
        cboPersonName.SelectedIndex = -1
        txtAmount.Text = ""
        txtAmount.Focus()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


    Private Sub BillSplitForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sorted is set after these adds, which sorts them and keeps later additions in
        ' alphabetical order.
        cboPersonName.Items.Add("Zach")
        cboPersonName.Items.Add("Anne")
        cboPersonName.Items.Add("James")

        'Sorting the list in alphabetical order.

        cboPersonName.Sorted = True
    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Dim TotalAmount As Decimal = 0.0
        Dim divideAmount As Decimal = 0.0
        Dim multiplyAmount As Decimal = 0.0
        Dim NumOfPeople As Integer = 0


        ' Validating input from the the Amount Text Box

        If txtAmount.Text = "" Then
            MessageBox.Show("Please enter the Amount that is due", "Input Error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf IsNumeric(txtAmount.Text) = False Then
            ' IsNumeric runs before the CDec check below, so CDec only ever sees numeric text.
            MessageBox.Show("Please enter a number for the amount due", "Input Error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf CDec(txtAmount.Text) <= 0 Then
            MessageBox.Show("Please enter a positive number for the amount due", "Input Error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)

        ElseIf cboPersonName.SelectedIndex = -1 Then
            MessageBox.Show("Please select a person's name for the list", "Input Error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            ' Accepted input for the amount of the bill! Calculating everything to have two decimal placings. 

            TotalAmount = txtAmount.Text
            ' Every name on the list shares the bill, not just the selected one. The selection
            ' check above means there is at least one item, so this is never zero.
            NumOfPeople = cboPersonName.Items.Count

            divideAmount = TotalAmount / NumOfPeople

            ' Rounds the share to cents with halves going away from zero, so the double check can
            ' differ from the total by a few cents: 100 / 3 gives 33.33, and 33.33 * 3 is 99.99.
            divideAmount = Math.Round(divideAmount, 2, MidpointRounding.AwayFromZero)
            multiplyAmount = divideAmount * NumOfPeople

            lblEachPay.Text = divideAmount.ToString("C")
            lblDoubleCheck.Text = multiplyAmount.ToString("C")

        End If


    End Sub
    Private Sub btnDeleteName_Click(sender As Object, e As EventArgs) Handles btnDeleteName.Click
        If cboPersonName.SelectedIndex = -1 Then
            MessageBox.Show("please select a name you would like to delete", "Input Error",
                             MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            cboPersonName.Items.RemoveAt(cboPersonName.SelectedIndex)

        End If

    End Sub
    Private Sub btnAddName_Click(sender As Object, e As EventArgs) Handles btnAddName.Click

        ' variables from the Add Name Button

        Dim NewName As String = ""
        Dim counter As Integer = 0
        Dim DuplicateName As Boolean = False

        'Validation on whether the cboPersonName.Text was empty

        If cboPersonName.Text = "" Then
            MessageBox.Show("Please enter a name you would like to enter into the list", "Input Error",
                             MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        Else


            ' With the Simple drop-down style, the user types the new name straight into the combo
            ' box.
            NewName = cboPersonName.Text

            ' Go to the combo box  and verify that the tex box (PersonName) on a  for loop
            'is not the same as the data entered into the name textbox.

            For counter = 0 To cboPersonName.Items.Count - 1 'names already on the list

                ' The comparison ignores case, so "anne" counts as a duplicate of "Anne".
                If NewName.ToUpper = cboPersonName.Items(counter).ToString.ToUpper Then
                    DuplicateName = True

                End If

            Next

            ' If the data in the Name Textbox IS already on the list then display an error message and exit

            If DuplicateName = True Then
                MessageBox.Show("Name is already added to the list Please enter another name", "Input Error",
                                                     MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
            ' If the data in the Name Textbox IS NOT already on the list then add it to the list

            cboPersonName.Items.Add(NewName)

        End If


    End Sub

End Class
