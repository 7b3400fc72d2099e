' Drives the real Form1, shown on a display (Xvfb where there is none), through its own controls.
Public Class Form1Tests

    ''' <summary>
    ''' Searches the whole control tree, nested containers included, and takes the first match, so a
    ''' missing name throws an index error and a wrong type throws a cast error.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub DoneSelectingListsTheCheckedBeveragesSortedOnce()
        Using form As New Form1
            form.Show()
            Dim choices = Find(Of CheckedListBox)(form, "clbBeverageChoice")
            Dim done = Find(Of Button)(form, "btnDone")
            Dim picked = Find(Of ListBox)(form, "lstFromCheckedListBox")

            ' The boxes are checked out of alphabetical order, so the expected order shows that
            ' Done sorts what it copies.
            For Each beverage In {"Coke", "Milk", "Coffee"}
                choices.SetItemChecked(choices.Items.IndexOf(beverage), True)
            Next
            done.PerformClick()
            ' The second click must rebuild the list, not append to it, or each beverage would
            ' appear twice.
            done.PerformClick()
            Assert.Equal({"Coffee", "Coke", "Milk"}, picked.Items.Cast(Of String)())

            For X = 0 To choices.Items.Count - 1
                choices.SetItemChecked(X, False)
            Next
            done.PerformClick()
            Assert.Empty(picked.Items)
        End Using
    End Sub

    <Fact>
    Public Sub EachComboShowsOnlyItsLatestPickInItsListAndLabel5()
        Using form As New Form1
            form.Show()
            Dim label5 = Find(Of Label)(form, "Label5")
            Dim combos = {("cboSimple", "lstFromSimpleComboBox"), ("cboDropDown", "lstFromDropDownComboBox"),
                          ("cboDropDownList", "lstFromDropDownListComboBox")}

            For X = 0 To combos.Length - 1
                Dim combo = Find(Of ComboBox)(form, combos(X).Item1)
                Dim list = Find(Of ListBox)(form, combos(X).Item2)
                ' Two picks per combo check that only the latest shows: for X = 1, index 1 and
                ' then index 4 are picked, and only item 4 may remain. Combo X needs at least X +
                ' 4 items.
                combo.SelectedIndex = X
                combo.SelectedIndex = X + 3
                Dim pick = combo.Items(X + 3).ToString
                If combo.DropDownStyle <> ComboBoxStyle.DropDownList Then
                    ' Editing the text clears the selection; the last pick stays shown.
                    combo.SelectedIndex = -1
                End If
                Assert.Equal({pick}, list.Items.Cast(Of String)())
                Assert.Equal(pick, label5.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        ' No Using here, because IsDisposed checks that Close on a form opened with Show disposes
        ' it.
        Dim form As New Form1
        form.Show()
        Find(Of Button)(form, "btnClose").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub StartOpensForm1AndClosingItEndsTheProgram()
        Dim opened As Form = Nothing
        ' The Tick handler runs inside the message loop the entry point starts, and closing the
        ' only form ends that loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   opened = Application.OpenForms(0)
                                   opened.Close()
                               End Sub
        timer.Start()
        ' Invoke returns only after the program ends, so opened is already set when the assertion
        ' runs.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.IsType(Of Form1)(opened)
    End Sub

End Class
