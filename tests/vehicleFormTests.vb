'Opens vehicleForm as the program does, against the running DataService stand-in.
Public Class vehicleFormTests
    Implements IDisposable

    ''' <summary>
    ''' Climbs four folders from the test binary folder to the Cars.xml that getCarsDataSet reads
    ''' and saveCarsDataset writes, so each test can set the data the form will load and read back
    ''' what a save stored.
    ''' </summary>
    Private Shared ReadOnly carsFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, _
        "..", "..", "..", "..", "stubs", "DataService", "App_Data", "Cars.xml")

    ''' <summary>
    ''' xUnit makes a new instance for every test, so each test gets its own freshly opened form
    ''' over freshly written data.
    ''' </summary>
    Private form As vehicleForm

    'each test starts from two vehicles: A1 with one customer, B2 with none
    Public Sub New()
        Dim cars As New CarsDataSet1()
        ' The returned row is kept so the customer below can be added as a child of A1; B2 gets no
        ' customers.
        Dim a1 = cars.Vehicle.AddVehicleRow("A1", "Ford", "Focus", "S")
        cars.Vehicle.AddVehicleRow("B2", "Honda", "Accord", "M")
        cars.Customer.AddCustomerRow("Smith", "Ann", "555-0101", "1 Main St", "Austin", "TX", "78701", a1, "D111", #1/5/2026#)
        Directory.CreateDirectory(Path.GetDirectoryName(carsFile))
        ' The file must be written before OpenForm, because the form loads its data from the
        ' service while it opens; getCarsDataSet accepts the changes after reading, so the form
        ' starts with nothing pending.
        cars.WriteXml(carsFile)
        form = OpenForm()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because disposing a form removes it from OpenForms while
        ' the loop runs; this closes every reopened form and any leftover dialog.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
    End Sub

    Private Function OpenForm() As vehicleForm
        Dim opened As New vehicleForm()
        ' DoEvents lets the form's load and binding messages run before the test reads its
        ' controls.
        opened.Show()
        Application.DoEvents()
        Return opened
    End Function

    'the phones of the customers in the grid
    Private Function Customers(ByVal shown As vehicleForm) As IEnumerable(Of Object)
        ' The grid's binding source holds only the current vehicle's customers, so this changes as
        ' the form navigates: one phone on A1, none on B2.
        Return CType(shown.CustomerDataGridView1.DataSource, BindingSource).Cast(Of DataRowView).Select(Function(row) row("Phone"))
    End Function

    'the dataset the form loaded from the service
    Private Function Cars(ByVal shown As vehicleForm) As DataSet
        ' Walks from the customer binding source to the vehicle binding source that feeds it, and
        ' from there to the dataset.
        Return CType(CType(CType(shown.CustomerDataGridView1.DataSource, BindingSource).DataSource, BindingSource).DataSource, DataSet)
    End Function

    'types into a box as a user does: the box takes the focus first
    Private Sub Type(ByVal box As TextBox, ByVal text As String)
        ' Focusing first means the box left behind is validated, as it would be when a user tabs
        ' or clicks.
        box.Focus()
        box.Text = text
    End Sub

    'clicks as a user does: the button takes the focus, so the box left is validated first, and
    'a box that fails keeps the focus and the click does not happen
    Private Sub Click(ByVal button As Button)
        ' Focus returns False when the box being left cancels its validation, so the click is
        ' skipped; DoEvents then runs the messages the click queued.
        If button.Focus() Then button.PerformClick()
        Application.DoEvents()
    End Sub

    'runs the action and answers each message box it shows; returns their captions
    Private Function Answer(ByVal reply As DialogResult, ByVal action As Action) As String
        Dim captions As New List(Of String)
        ' The timer ticks on the UI thread, and it keeps ticking while a modal box runs its own
        ' message loop, so it can answer boxes that would otherwise block action().
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       ' A box whose result is already set is closing, so it is
                                       ' skipped and not counted twice.
                                       If box.Modal AndAlso box.DialogResult = DialogResult.None Then
                                           captions.Add(box.Text)
                                           box.DialogResult = reply
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        ' Captions join in the order they appeared, e.g. "Save Changes?, Finish Changes First".
        Return String.Join(", ", captions)
    End Function

    Private Sub AssertShows(ByVal shown As vehicleForm, ByVal record As String, ByVal fields As String)
        Assert.Equal(record, shown.recordDetailsLabel.Text)
        ' The four fields are joined by single spaces, so "A1 Ford Focus S" means ID, maker, model
        ' and size.
        Assert.Equal(fields, String.Join(" ", shown.Inv_IDTextBox.Text, shown.Manuf_NameTextBox.Text, _
                                         shown.ModelTextBox.Text, shown.CarSizeTextBox.Text))
    End Sub

    <Fact>
    Public Sub Load_ShowsFirstVehicleAndOnlyItsCustomers()
        AssertShows(form, "1 of 2", "A1 Ford Focus S")
        Assert.Equal({"555-0101"}, Customers(form))
    End Sub

    <Fact>
    Public Sub Navigate_MovesAndWrapsAround()
        Click(form.lastButton)
        AssertShows(form, "2 of 2", "B2 Honda Accord M")
        Assert.Empty(Customers(form))
        Click(form.firstButton)
        AssertShows(form, "1 of 2", "A1 Ford Focus S")
        Assert.Equal({"555-0101"}, Customers(form))
        ' Previous on the first record wraps to the last, and next on the last wraps to the first,
        ' as the steps below check.
        Click(form.previousButton)
        AssertShows(form, "2 of 2", "B2 Honda Accord M")
        Click(form.previousButton)
        AssertShows(form, "1 of 2", "A1 Ford Focus S")
        Click(form.nextButton)
        AssertShows(form, "2 of 2", "B2 Honda Accord M")
        Click(form.nextButton)
        AssertShows(form, "1 of 2", "A1 Ford Focus S")
    End Sub

    <Fact>
    Public Sub Add_SaveKeepsTheNewVehicle()
        Click(form.addButton)
        Type(form.Inv_IDTextBox, "C3")
        Type(form.Manuf_NameTextBox, "Kia")
        Type(form.ModelTextBox, "Rio")
        Type(form.CarSizeTextBox, "L")
        Click(form.saveButton)
        ' The new row goes at the end, position 3 of 3, and saving leaves edit mode: navigation
        ' comes back and the ID box is read-only again.
        AssertShows(form, "3 of 3", "C3 Kia Rio L")
        Assert.True(form.navigateGroupBox.Enabled)
        Assert.True(form.Inv_IDTextBox.ReadOnly)
        Click(form.firstButton)
        AssertShows(form, "1 of 3", "A1 Ford Focus S")
    End Sub

    <Fact>
    Public Sub Edit_CancelPutsTheOldValueBackAndSaveKeepsTheChange()
        Click(form.nextButton)
        Click(form.editButton)
        Type(form.ModelTextBox, "Civic")
        Type(form.CarSizeTextBox, "L")
        ' A second click on the edit button while editing cancels, so both typed values are
        ' dropped.
        Click(form.editButton)
        AssertShows(form, "2 of 2", "B2 Honda Accord M")
        Click(form.editButton)
        Type(form.ModelTextBox, "Civic")
        Click(form.saveButton)
        Click(form.firstButton)
        Click(form.lastButton)
        AssertShows(form, "2 of 2", "B2 Honda Civic M")
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheVehicleWithItsCustomers()
        ' Deleting A1 removes its customer as well, and B2 becomes the only record.
        Click(form.deleteButton)
        AssertShows(form, "1 of 1", "B2 Honda Accord M")
        Assert.Empty(Cars(form).Tables("Customer").Select())
    End Sub

    <Fact>
    Public Sub FileSave_SendsTheChangesToTheService()
        Click(form.editButton)
        Type(form.ModelTextBox, "Fiesta")
        Click(form.saveButton)
        Click(form.lastButton)
        Click(form.deleteButton)
        ' The menu save is the only step that sends to the service; reopening reads the file back,
        ' with the edit to A1 and the deletion of B2 both kept.
        form.SaveToolStripMenuItem.PerformClick()
        Dim reopened = OpenForm()
        AssertShows(reopened, "1 of 1", "A1 Ford Fiesta S")
        Assert.Equal({"555-0101"}, Cars(reopened).Tables("Customer").Select().Select(Function(row) row("Phone")))
    End Sub

    'the cell is not left: a menu click does not take the focus from it
    <Fact>
    Public Sub FileSave_WhileACustomerCellIsStillBeingEdited_SendsTheEdit()
        Dim grid = form.CustomerDataGridView1
        grid.Focus()
        ' The cell for the Phone column of A1's only customer.
        grid.CurrentCell = grid.Rows(0).Cells(form.Phone.Index)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "555-0199"
        form.SaveToolStripMenuItem.PerformClick()
        Assert.Equal({"555-0199"}, Customers(OpenForm()))
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, "Fiesta")>
    <InlineData(DialogResult.No, "Focus")>
    Public Sub Close_WithChanges_AsksAndSavesOnlyOnYes(ByVal reply As DialogResult, ByVal savedModel As String)
        Click(form.editButton)
        Type(form.ModelTextBox, "Fiesta")
        Click(form.saveButton)
        ' Closing with unsaved changes asks once: Yes stores Fiesta, and No closes without
        ' storing, so Focus stays.
        Assert.Equal("Save Changes?", Answer(reply, AddressOf form.Close))
        Assert.True(form.IsDisposed)
        AssertShows(OpenForm(), "1 of 2", "A1 Ford " & savedModel & " S")
    End Sub

    <Fact>
    Public Sub FileExit_ClosesTheForm()
        ' No edits are made, so the form closes without asking anything.
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    'Mono's grid throws when a row typed into its new row is left, so the row is added as the
    'grid adds it: through its binding source, committed when the user leaves it
    <Fact>
    Public Sub Customer_AddedForTheVehicle_IsSavedWithIt()
        Dim customerBS = CType(form.CustomerDataGridView1.DataSource, BindingSource)
        ' AddNew on the customer binding source adds the row as the grid would, and EndEdit
        ' commits it.
        Dim added = CType(customerBS.AddNew(), DataRowView)
        added("LName") = "Brown"
        added("Phone") = "555-0103"
        added.EndEdit()
        form.SaveToolStripMenuItem.PerformClick()
        'a second save would send the saved row as added again
        Assert.Empty(Cars(form).Tables("Customer").Select("", "", DataViewRowState.Added))
        Dim reopened = OpenForm()
        ' The added row comes back after the existing one.
        Assert.Equal({"555-0101", "555-0103"}, Customers(reopened))
    End Sub

    <Theory>
    <InlineData("Inv_IDTextBox", "Required field, InvID.")>
    <InlineData("Manuf_NameTextBox", "Required field, Manuf Name.")>
    <InlineData("ModelTextBox", "Required field, Model.")>
    <InlineData("CarSizeTextBox", "Required field, Car Size.")>
    Public Sub EmptyRequiredField_ShowsItsErrorAndKeepsTheRecordOpen(ByVal boxName As String, ByVal message As String)
        ' The lookup uses the form's own Controls, so each box must sit directly on the form.
        Dim box = CType(form.Controls(boxName), TextBox)
        Click(form.editButton)
        Type(box, "")
        ' The empty box fails validation and keeps the focus, so the save click never runs and the
        ' save button stays enabled.
        Click(form.saveButton)
        Assert.Equal(message, form.ErrorProvider.GetError(box))
        Assert.True(box.Focused)
        Assert.True(form.saveButton.Enabled)
    End Sub

    <Fact>
    Public Sub CancelAfterAdd_DropsTheNewRow()
        Click(form.addButton)
        Type(form.Inv_IDTextBox, "C3")
        ' Clicking edit during an add cancels the add: the new row is removed and the form shows
        ' the last remaining vehicle.
        Click(form.editButton)
        Assert.Equal(2, Cars(form).Tables("Vehicle").Select().Length)
        AssertShows(form, "2 of 2", "B2 Honda Accord M")
    End Sub

    <Fact>
    Public Sub Delete_OnAnEmptyTable_WarnsEmptyTable()
        Click(form.deleteButton)
        ' Two deletes empty a table of two vehicles, so the third delete has nothing to remove.
        Click(form.deleteButton)
        Assert.Equal("Empty Table", Answer(DialogResult.OK, AddressOf form.deleteButton.PerformClick))
        Assert.Equal("0 of 0", form.recordDetailsLabel.Text)
    End Sub

    <Fact>
    Public Sub FileSave_WhileARecordIsOpen_WarnsAndSendsNothing()
        Click(form.editButton)
        Type(form.ModelTextBox, "Fiesta")
        Type(form.CarSizeTextBox, "M")
        ' Saving is refused while a record is open, so the file still holds Focus.
        Assert.Equal("Finish Changes First", Answer(DialogResult.OK, AddressOf form.SaveToolStripMenuItem.PerformClick))
        AssertShows(OpenForm(), "1 of 2", "A1 Ford Focus S")
    End Sub

    <Fact>
    Public Sub Close_AnsweringYesWhileARecordIsOpen_WarnsAndKeepsTheFormOpen()
        Click(form.editButton)
        Type(form.ModelTextBox, "Fiesta")
        Click(form.saveButton)
        Click(form.editButton)
        ' Yes answers both boxes: the save that Yes starts is refused because a record is open, so
        ' the form stays open and keeps its earlier saved edit.
        Assert.Equal("Save Changes?, Finish Changes First", Answer(DialogResult.Yes, AddressOf form.Close))
        Assert.False(form.IsDisposed)
        AssertShows(form, "1 of 2", "A1 Ford Fiesta S")
    End Sub

    <Fact>
    Public Sub FileSave_WithTheServiceUnreachable_ShowsDatabaseSaveError()
        ' The private field is read by reflection, and the late-bound Object lets the test set its
        ' Url without naming its type.
        Dim service As Object = GetType(vehicleForm).GetField("aVehicleCustomersService", _
            Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
        ' Nothing listens on port 1, so the save call fails.
        service.Url = "http://localhost:1/DataService/VehicleCustomersService.asmx"
        Click(form.deleteButton)
        Assert.Equal("Database Save Error", Answer(DialogResult.OK, AddressOf form.SaveToolStripMenuItem.PerformClick))
        'nothing was saved, so closing with Yes keeps the form and its changes
        Assert.Equal("Save Changes?, Database Save Error", Answer(DialogResult.Yes, AddressOf form.Close))
        Assert.False(form.IsDisposed)
        Assert.Equal("1 of 1", form.recordDetailsLabel.Text)
    End Sub
End Class
