''' <summary>
''' Checks that the customer form keeps each text box on its own tab. Selecting each tab in turn
''' must show only that tab's boxes. Text typed into every box must survive switching back to the
''' first tab.
''' </summary>
Public Class CusFrmTests

    <Fact>
    Public Sub EnteringACustomerKeepsEachBoxOnItsTab()
        Using frm As New TELNOTRO.CusFrm()
            frm.Show()
            Assert.Equal({"Personal Information", "Financial Information"}, frm.tabInfo.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text))
            Dim boxes As New Dictionary(Of TabPage, TextBox()) From {
                {frm.tabOne, {frm.txtLasNam, frm.txtFirNam, frm.txtPhoNum, frm.txtCusNum}},
                {frm.tabTwo, {frm.txtCreCar, frm.txtAccNum}}}
            For Each page As TabPage In boxes.Keys
                frm.tabInfo.SelectedTab = page
                For Each pair As KeyValuePair(Of TabPage, TextBox()) In boxes
                    ' A box is visible exactly when its own tab is selected. For example, with
                    ' tabTwo selected, the four boxes on tabOne must report False.
                    Assert.All(pair.Value, Sub(box) Assert.Equal(pair.Key Is page, box.Visible))
                Next
                For Each box As TextBox In boxes(page)
                    box.Text = box.Name
                Next
            Next

            ' Switching back must not clear anything, so each box still holds its own name.
            frm.tabInfo.SelectedTab = frm.tabOne
            Assert.All(boxes.Values.SelectMany(Function(b) b), Sub(box) Assert.Equal(box.Name, box.Text))
        End Using
    End Sub
End Class
