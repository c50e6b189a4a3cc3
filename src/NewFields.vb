''' <summary>
''' Lets the user map each shipping attribute (name, company, two street lines, city, state, zip,
''' country, weight, length, width, height) to one of the field names in ExportNames. On load,
''' twelve combo boxes each get a blank entry followed by every export field name, and each box
''' preselects the stored mapping when that value appears in its list. Confirming checks that every
''' box has a choice, writes each choice back to the shared variables the load handler read, and
''' closes with DialogResult OK. The other button closes without writing anything, so the shared
''' values keep their earlier contents.
''' </summary>
Public Class NewFields

    Private Sub NewFields_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The blank entry goes in first in every box, at index 0, so a box can show "no field
        ' chosen".
        cboName.Items.Add("")
        cboCompany.Items.Add("")
        cboStreet1.Items.Add("")
        cboStreet2.Items.Add("")
        cboCity.Items.Add("")
        cboState.Items.Add("")
        cboZip.Items.Add("")
        cboCountry.Items.Add("")
        cboWeight.Items.Add("")
        cboLen.Items.Add("")
        cboWid.Items.Add("")
        cboHeight.Items.Add("")

        ' Every box gets the same names in the same order, so their lists line up. For example, if
        ' ExportNames holds "A" and "B", each box holds "", "A", "B". Each item is stored as its
        ' ToString text.
        For i = 0 To ExportNames.Count - 1
            cboName.Items.Add(ExportNames.Item(i).ToString)
            cboCompany.Items.Add(ExportNames.Item(i).ToString)
            cboStreet1.Items.Add(ExportNames.Item(i).ToString)
            cboStreet2.Items.Add(ExportNames.Item(i).ToString)
            cboCity.Items.Add(ExportNames.Item(i).ToString)
            cboState.Items.Add(ExportNames.Item(i).ToString)
            cboZip.Items.Add(ExportNames.Item(i).ToString)
            cboCountry.Items.Add(ExportNames.Item(i).ToString)
            cboWeight.Items.Add(ExportNames.Item(i).ToString)
            cboLen.Items.Add(ExportNames.Item(i).ToString)
            cboWid.Items.Add(ExportNames.Item(i).ToString)
            cboHeight.Items.Add(ExportNames.Item(i).ToString)
        Next

        ' A stored mapping is restored only when its text matches a list item exactly. If the
        ' export field list no longer contains it, the box is left unselected rather than showing
        ' a name the list lacks.
        If cboName.Items.Contains(Globals.Name.ToString) Then
            cboName.Text = Globals.Name
        End If

        If cboCompany.Items.Contains(Company) Then
            cboCompany.Text = Company
        End If

        If cboStreet1.Items.Contains(Street1) Then
            cboStreet1.Text = Street1
        End If

        If cboStreet2.Items.Contains(Street2) Then
            cboStreet2.Text = Street2
        End If

        If cboCity.Items.Contains(City) Then
            cboCity.Text = City
        End If

        If cboState.Items.Contains(State) Then
            cboState.Text = State
        End If

        If cboZip.Items.Contains(Zip) Then
            cboZip.Text = Zip
        End If

        If cboCountry.Items.Contains(Country) Then
            cboCountry.Text = Country
        End If

        If cboWeight.Items.Contains(Weight) Then
            cboWeight.Text = Weight
        End If

        If cboLen.Items.Contains(Globals.Len) Then
            cboLen.Text = Globals.Len
        End If

        If cboWid.Items.Contains(Wid) Then
            cboWid.Text = Wid
        End If

        If cboHeight.Items.Contains(Globals.Height) Then
            cboHeight.Text = Globals.Height
        End If

    End Sub

    Private Sub cboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Closes without setting DialogResult to OK and without touching the shared variables, so the
    ''' caller sees the dialog as cancelled.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Or does not short-circuit, so every box's SelectedValue is tested. Any one that is
        ' DBNull stops the save before any shared variable changes.
        If IsDBNull(cboName.SelectedValue) Or IsDBNull(cboCompany.SelectedValue) Or IsDBNull(cboStreet1.SelectedValue) Or IsDBNull(cboStreet2.SelectedValue) Or IsDBNull(cboCity.SelectedValue) Or IsDBNull(cboState.SelectedValue) Or IsDBNull(cboZip.SelectedValue) Or IsDBNull(cboCountry.SelectedValue) Or IsDBNull(cboWeight.SelectedValue) Or IsDBNull(cboLen.SelectedValue) Or IsDBNull(cboWid.SelectedValue) Or IsDBNull(cboHeight.SelectedValue) Then
            MessageBox.Show("Please select which field in the export file will correspond to each attribute.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A box left on the blank entry has empty text and fails here. All twelve attributes must
        ' therefore be mapped before anything is saved, and nothing is written on failure.
        If cboName.Text = String.Empty Or cboCompany.Text = String.Empty Or cboStreet1.Text = String.Empty Or cboStreet2.Text = String.Empty Or cboCity.Text = String.Empty Or cboState.Text = String.Empty Or cboZip.Text = String.Empty Or cboCountry.Text = String.Empty Or cboWeight.Text = String.Empty Or cboWeight.Text = String.Empty Or cboLen.Text = String.Empty Or cboWid.Text = String.Empty Or cboHeight.Text = String.Empty Then
            MessageBox.Show("Please select which field in the export file will correspond to each attribute.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Each attribute's box text is copied into the shared variable the load handler checks, so
        ' reopening the dialog preselects these choices.
        If cboName.Text = "" Then
            Globals.Name = String.Empty
        Else
            Globals.Name = cboName.Text
        End If

        If cboCompany.Text = "" Then
            Company = String.Empty
        Else
            Company = cboCompany.Text
        End If

        If cboStreet1.Text = "" Then
            Street1 = String.Empty
        Else
            Street1 = cboStreet1.Text
        End If

        If cboStreet2.Text = "" Then
            Street2 = String.Empty
        Else
            Street2 = cboStreet2.Text
        End If

        If cboCity.Text = "" Then
            City = String.Empty
        Else
            City = cboCity.Text
        End If

        If cboState.Text = "" Then
            State = String.Empty
        Else
            State = cboState.Text
        End If

        If cboZip.Text = "" Then
            Zip = String.Empty
        Else
            Zip = cboZip.Text
        End If

        If cboCountry.Text = "" Then
            Country = String.Empty
        Else
            Country = cboCountry.Text
        End If

        If cboWeight.Text = "" Then
            Weight = String.Empty
        Else
            Weight = cboWeight.Text
        End If

        If cboLen.Text = "" Then
            Globals.Len = String.Empty
        Else
            Globals.Len = cboLen.Text
        End If

        If cboWid.Text = "" Then
            Wid = String.Empty
        Else
            Wid = cboWid.Text
        End If

        If cboHeight.Text = "" Then
            Globals.Height = String.Empty
        Else
            Globals.Height = cboHeight.Text
        End If
        ' DialogResult is set before Close so a caller using ShowDialog can tell a confirmed
        ' mapping from the close button.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
