''' <summary>
''' Copies the user's picks from a checked list box and three combo boxes into matching list boxes,
''' with one event handler per control. The Done button rebuilds its list from whichever beverages
''' are checked. Each combo box change replaces its list's single entry with the new selection. All
''' three combo handlers write to Label5, so it shows whichever selection changed last.
''' </summary>
Public Class Form1

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Dim X As Integer

        ' Clearing first means each click rebuilds the list from the current checks, so repeated
        ' clicks never duplicate entries.
        lstFromCheckedListBox.Items.Clear()

        For X = 0 To clbBeverageChoice.Items.Count - 1
            If clbBeverageChoice.GetItemChecked(X) Then
                lstFromCheckedListBox.Items.Add(clbBeverageChoice.Items(X))
            End If
        Next X

        ' Setting Sorted after the adds also sorts the items already present, so they appear
        ' alphabetically rather than in checked-list order.
        lstFromCheckedListBox.Sorted = True

    End Sub


    Private Sub cboDropDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDropDown.SelectedIndexChanged


        Dim strHolder As String

        ' Editing the text can clear the selection; that is no pick, so the last one stays.
        If cboDropDown.SelectedItem Is Nothing Then Exit Sub

        lstFromDropDownComboBox.Items.Clear()

        strHolder = cboDropDown.SelectedItem.ToString
        Label5.Text = cboDropDown.SelectedItem.ToString

        lstFromDropDownComboBox.Items.Add(strHolder)

    End Sub

    Private Sub cboSimple_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSimple.SelectedIndexChanged


        Dim strHolder As String

        If cboSimple.SelectedItem Is Nothing Then Exit Sub

        lstFromSimpleComboBox.Items.Clear()

        strHolder = cboSimple.SelectedItem.ToString
        Label5.Text = cboSimple.SelectedItem.ToString

        lstFromSimpleComboBox.Items.Add(strHolder)

    End Sub

    Private Sub cboDropDownList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDropDownList.SelectedIndexChanged


        Dim strHolder As String

        ' Clearing before the add leaves exactly one entry, the latest pick.
        lstFromDropDownListComboBox.Items.Clear()

        strHolder = cboDropDownList.SelectedItem.ToString
        Label5.Text = cboDropDownList.SelectedItem.ToString

        lstFromDropDownListComboBox.Items.Add(strHolder)

    End Sub


End Class
