Public Class vehicleForm
    Private carsDataSet As DataSet
    Private aVehicleCustomersService As localhost.VehicleCustomersService

    Private WithEvents vehicleBS As BindingSource
    Private WithEvents customerBS As BindingSource

    'execute when FormClosing event occurs
    Private Sub vehicleForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As DialogResult

        'makes FormClosing event not cancel
        e.Cancel = False

        'prompt to save data changes
        If carsDataSet.HasChanges = True Then
            result = MessageBox.Show("Do you wish to save your changes?", "Save Changes?", MessageBoxButtons.YesNo, _
                                     MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' If a record is still in edit mode, or the save fails, saveDBChanges only warns;
                ' the changes are still there, so the form stays open.
                saveDBChanges()
                e.Cancel = carsDataSet.HasChanges
            End If
        End If
    End Sub

    'executes as the form loads; gets data from the web service, binds data
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.aVehicleCustomersService = New localhost.VehicleCustomersService()
        ' Calls the service as the Windows user running this program.
        Me.aVehicleCustomersService.Credentials = System.Net.CredentialCache.DefaultCredentials

        Me.carsDataSet = Me.aVehicleCustomersService.getCarsDataSet()

        vehicleBS = New BindingSource()
        customerBS = New BindingSource()

        vehicleBS.DataSource = carsDataSet
        vehicleBS.DataMember = "Vehicle"

        customerBS.DataSource = vehicleBS
        ' The child list follows this relation from the current vehicle, so the grid shows only
        ' that vehicle's customers. The relation name must exist in the dataset the service
        ' returns.
        customerBS.DataMember = "FK_Vehicle_Customer"
        ' Mono hands a new vehicle's customers to the grid before it brings the position inside
        ' them; Refresh brings it inside first.
        AddHandler customerBS.CurrencyManager.MetaDataChanged, AddressOf customerBS_MetaDataChanged


        ' OnValidation writes a value to the row only after its Validating handler passes. An
        ' empty box cancels validation and holds focus there.
        Inv_IDTextBox.DataBindings.Add("text", vehicleBS, "Inv_ID", False, DataSourceUpdateMode.OnValidation)
        Manuf_NameTextBox.DataBindings.Add("text", vehicleBS, "Manuf_Name", False, DataSourceUpdateMode.OnValidation)
        ModelTextBox.DataBindings.Add("text", vehicleBS, "Model", False, DataSourceUpdateMode.OnValidation)
        CarSizeTextBox.DataBindings.Add("text", vehicleBS, "CarSize", False, DataSourceUpdateMode.OnValidation)
        ' Mono's Binding overwrites e.Cancel on Validating, so each check runs again after it.
        AddHandler Inv_IDTextBox.Validating, AddressOf Inv_IDTextBox_Validating
        AddHandler Manuf_NameTextBox.Validating, AddressOf Manuf_NameTextBox_Validating
        AddHandler ModelTextBox.Validating, AddressOf ModelTextBox_Validating
        AddHandler CarSizeTextBox.Validating, AddressOf CarSizeTextBox_Validating


        Me.CustomerDataGridView1.DataSource = customerBS
        ' Fills the record label for the starting record.
        VehicleBS_PositionChanged(sender, e)

    End Sub

    'execute when firstButton is clicked; moves to first record
    Private Sub firstButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstButton.Click
        With vehicleBS
            ' On an empty list Position is -1, so nothing moves.
            If .Position > 0 Then
                .MoveFirst()
                VehicleBS_PositionChanged(sender, e)
            End If
        End With
    End Sub

    'execute when lastButton is clicked; moves to last record
    Private Sub lastButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lastButton.Click
        With vehicleBS
            ' On an empty list both sides are -1, so nothing moves.
            If .Position < .Count - 1 Then
                .MoveLast()
                VehicleBS_PositionChanged(sender, e)
            End If
        End With
    End Sub

    'execute when previousButton is clicked; moves back one record
    Private Sub previousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previousButton.Click
        With vehicleBS
            If .Position > 0 Then
                .MovePrevious()
                VehicleBS_PositionChanged(sender, e)
            Else
                ' At the first record this wraps to the last. The label still updates because
                ' PositionChanged is handled through WithEvents.
                .MoveLast()
            End If
        End With
    End Sub

    'execute when nextButton is clicked, moves forward one record
    Private Sub nextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextButton.Click
        With vehicleBS
            If .Position < .Count - 1 Then
                .MoveNext()
                VehicleBS_PositionChanged(sender, e)
            Else
                ' At the last record this wraps to the first. The label updates through the
                ' PositionChanged handler.
                .MoveFirst()
            End If
        End With
    End Sub

    'procedures that turn read or edit on on textboxes
    Private Sub onReadOnly()
        Manuf_NameTextBox.ReadOnly = True
        Inv_IDTextBox.ReadOnly = True
        ModelTextBox.ReadOnly = True
        CarSizeTextBox.ReadOnly = True
    End Sub

    Private Sub offReadOnly()
        Manuf_NameTextBox.ReadOnly = False
        Inv_IDTextBox.ReadOnly = False
        ModelTextBox.ReadOnly = False
        CarSizeTextBox.ReadOnly = False
    End Sub

    'execute when addButton is clicked
    Private Sub addButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addButton.Click
        offReadOnly()
        ' Navigation stays off while a record is open, so the position cannot change mid-edit.
        navigateGroupBox.Enabled = False
        vehicleBS.AddNew()
        ' Mono's AddNew does not move to the new row.
        vehicleBS.MoveLast()
        Inv_IDTextBox.Focus()
        saveButton.Enabled = True
        deleteButton.Enabled = False
        addButton.Enabled = False
        editButton.Text = "&Cancel"
    End Sub

    'execute when saveButton is clicked; ends the edit, sets controls properly
    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' Commits the current row to the DataTable so the next service save includes it.
        vehicleBS.EndEdit()
        editButton.Text = "&Edit"
        saveButton.Enabled = False
        onReadOnly()
        navigateGroupBox.Enabled = True
        addButton.Enabled = True
        deleteButton.Enabled = True
    End Sub

    'execute when editButton is clicked
    Private Sub editButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editButton.Click
        ' The button caption is the mode flag, and saveDBChanges reads it too. Renaming either
        ' caption breaks both checks.
        If editButton.Text = "&Edit" Then
            ' Mono's Binding begins no edit on the row, so CancelEdit would have nothing to undo.
            If vehicleBS.Current IsNot Nothing Then CType(vehicleBS.Current, DataRowView).BeginEdit()
            offReadOnly()
            navigateGroupBox.Enabled = False
            Inv_IDTextBox.Focus()
            saveButton.Enabled = True
            deleteButton.Enabled = False
            addButton.Enabled = False
            editButton.Text = "&Cancel"
        Else
            ' For a row begun with AddNew, this removes the new row.
            vehicleBS.CancelEdit()
            ' Mono raises no PositionChanged when the new row goes.
            VehicleBS_PositionChanged(sender, e)
            editButton.Text = "&Edit"
            onReadOnly()
            ErrorProvider.Clear()
            navigateGroupBox.Enabled = True
            saveButton.Enabled = False
            deleteButton.Enabled = True
            addButton.Enabled = True
        End If
    End Sub

    Public Sub saveDBChanges()
        Dim ex As System.Exception

        'before detecting changes and writing to dataset, make sure user has completed record editing
        'if record is in progress of editing, prompt and do not save
        If Not editButton.Text = "&Cancel" Then
            Try
                ' Ends any edit still open, a grid cell too, so the dataset sent holds it.
                vehicleBS.EndEdit()
                CustomerDataGridView1.EndEdit()
                customerBS.EndEdit()

                Me.aVehicleCustomersService.saveCarsDataset(Me.carsDataSet)
                Me.carsDataSet.AcceptChanges()

            Catch ex
                MessageBox.Show("The following DB Error occurred when saving: " & ex.Message, _
                                "Database Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try
        Else
            MessageBox.Show("Complete your changes to the record before you save to the table.", _
                            "Finish Changes First", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    'execute when SaveToolStripMenuItem is clicked
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        saveDBChanges()

    End Sub

    'execute when deleteButton is clicked
    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click

        With vehicleBS


            ' RemoveCurrent throws when there is no current item, so an empty list only gets a
            ' warning.
            If .Count <> 0 Then
                .RemoveCurrent()
                VehicleBS_PositionChanged(sender, e)
            Else
                MessageBox.Show("There are no records to delete--dataset is empty.", "Empty Table", _
                    MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
        End With

    End Sub

    'execute when ExitToolStripMenuItem is clicked
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub customerBS_MetaDataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If customerBS.Position >= customerBS.Count Then
            customerBS.CurrencyManager.Refresh()
        End If
    End Sub

    Private Sub VehicleBS_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Inv_IDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Inv_IDTextBox.TextChanged

    End Sub

    Private Sub Inv_IDTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Inv_IDTextBox.Validating

        With Inv_IDTextBox

            If .Text = "" Then
                ErrorProvider.SetError(Inv_IDTextBox, "Required field, InvID.")
                ' Keeps focus in this box until a value is entered.
                e.Cancel = True

            Else
                ' Clear removes the error marks from every control, not only this one.
                ErrorProvider.Clear()

            End If
        End With

    End Sub

    Private Sub Manuf_NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Manuf_NameTextBox.TextChanged

    End Sub

    Private Sub Manuf_NameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Manuf_NameTextBox.Validating

        With Manuf_NameTextBox

            If .Text = "" Then
                ErrorProvider.SetError(Manuf_NameTextBox, "Required field, Manuf Name.")
                e.Cancel = True

            Else
                ErrorProvider.Clear()

            End If
        End With

    End Sub

    Private Sub ModelTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelTextBox.TextChanged

    End Sub

    Private Sub ModelTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ModelTextBox.Validating

        With ModelTextBox

            If .Text = "" Then
                ErrorProvider.SetError(ModelTextBox, "Required field, Model.")
                e.Cancel = True

            Else
                ErrorProvider.Clear()

            End If
        End With

    End Sub

    Private Sub CarSizeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarSizeTextBox.TextChanged

    End Sub

    Private Sub CarSizeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CarSizeTextBox.Validating

        With CarSizeTextBox

            If .Text = "" Then
                ErrorProvider.SetError(CarSizeTextBox, "Required field, Car Size.")
                e.Cancel = True

            Else
                ErrorProvider.Clear()
                saveButton.Focus()

            End If
        End With

    End Sub

    Private Sub VehicleBS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vehicleBS.PositionChanged

        ' A Count above 32767 overflows Short, which raises OverflowException. The catch below
        ' does not handle that.
        Dim positionCount As Short
        Dim recordCount As Short

        Try
            With vehicleBS
                positionCount = .Position
                recordCount = .Count
                ' Position 0 with 5 rows shows "1 of 5". An empty list gives Position -1 and shows
                ' "0 of 0".
                recordDetailsLabel.Text = (positionCount + 1).ToString & " of " & recordCount.ToString
            End With


        Catch ex As System.Data.DataException
            MessageBox.Show("An issue has arisen with your data changes." & "  " & _
                           "Please check for errors.", _
                           "Data Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
