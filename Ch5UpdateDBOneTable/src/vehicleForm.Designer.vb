<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vehicleForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Inv_IDLabel As System.Windows.Forms.Label
        Dim Manuf_NameLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim CarSizeLabel As System.Windows.Forms.Label
        Me.Inv_IDTextBox = New System.Windows.Forms.TextBox()
        Me.VehicleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarsDataSet1 = New Ch5_Update_DB_One_Table.CarsDataSet1()
        Me.Manuf_NameTextBox = New System.Windows.Forms.TextBox()
        Me.ModelTextBox = New System.Windows.Forms.TextBox()
        Me.CarSizeTextBox = New System.Windows.Forms.TextBox()
        Me.firstButton = New System.Windows.Forms.Button()
        Me.lastButton = New System.Windows.Forms.Button()
        Me.previousButton = New System.Windows.Forms.Button()
        Me.nextButton = New System.Windows.Forms.Button()
        Me.navigateGroupBox = New System.Windows.Forms.GroupBox()
        Me.recordDetailsLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.addButton = New System.Windows.Forms.Button()
        Me.editButton = New System.Windows.Forms.Button()
        Me.deleteButton = New System.Windows.Forms.Button()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New Ch5_Update_DB_One_Table.CarsDataSet1TableAdapters.CustomerTableAdapter()
        Me.CustomerDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.VehicleTableAdapter = New Ch5_Update_DB_One_Table.CarsDataSet1TableAdapters.VehicleTableAdapter()
        Me.RentalDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Street = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.State = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drivers_License = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Inv_IDLabel = New System.Windows.Forms.Label()
        Manuf_NameLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        CarSizeLabel = New System.Windows.Forms.Label()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarsDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navigateGroupBox.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Inv_IDLabel
        '
        Inv_IDLabel.AutoSize = True
        Inv_IDLabel.Location = New System.Drawing.Point(8, 46)
        Inv_IDLabel.Name = "Inv_IDLabel"
        Inv_IDLabel.Size = New System.Drawing.Size(39, 13)
        Inv_IDLabel.TabIndex = 1
        Inv_IDLabel.Text = "Inv ID:"
        '
        'Manuf_NameLabel
        '
        Manuf_NameLabel.AutoSize = True
        Manuf_NameLabel.Location = New System.Drawing.Point(8, 72)
        Manuf_NameLabel.Name = "Manuf_NameLabel"
        Manuf_NameLabel.Size = New System.Drawing.Size(71, 13)
        Manuf_NameLabel.TabIndex = 3
        Manuf_NameLabel.Text = "Manuf Name:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(218, 75)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(39, 13)
        ModelLabel.TabIndex = 6
        ModelLabel.Text = "Model:"
        '
        'CarSizeLabel
        '
        CarSizeLabel.AutoSize = True
        CarSizeLabel.Location = New System.Drawing.Point(217, 46)
        CarSizeLabel.Name = "CarSizeLabel"
        CarSizeLabel.Size = New System.Drawing.Size(49, 13)
        CarSizeLabel.TabIndex = 4
        CarSizeLabel.Text = "Car Size:"
        '
        'Inv_IDTextBox
        '
        Me.Inv_IDTextBox.Location = New System.Drawing.Point(103, 43)
        Me.Inv_IDTextBox.Name = "Inv_IDTextBox"
        Me.Inv_IDTextBox.ReadOnly = True
        Me.Inv_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Inv_IDTextBox.TabIndex = 2
        '
        'VehicleBindingSource
        '
        Me.VehicleBindingSource.DataMember = "Vehicle"
        Me.VehicleBindingSource.DataSource = Me.CarsDataSet1
        '
        'CarsDataSet1
        '
        Me.CarsDataSet1.DataSetName = "CarsDataSet1"
        Me.CarsDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Manuf_NameTextBox
        '
        Me.Manuf_NameTextBox.Location = New System.Drawing.Point(103, 69)
        Me.Manuf_NameTextBox.Name = "Manuf_NameTextBox"
        Me.Manuf_NameTextBox.ReadOnly = True
        Me.Manuf_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Manuf_NameTextBox.TabIndex = 4
        '
        'ModelTextBox
        '
        Me.ModelTextBox.Location = New System.Drawing.Point(313, 72)
        Me.ModelTextBox.Name = "ModelTextBox"
        Me.ModelTextBox.ReadOnly = True
        Me.ModelTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ModelTextBox.TabIndex = 7
        '
        'CarSizeTextBox
        '
        Me.CarSizeTextBox.Location = New System.Drawing.Point(312, 43)
        Me.CarSizeTextBox.Name = "CarSizeTextBox"
        Me.CarSizeTextBox.ReadOnly = True
        Me.CarSizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CarSizeTextBox.TabIndex = 5
        '
        'firstButton
        '
        Me.firstButton.Location = New System.Drawing.Point(9, 40)
        Me.firstButton.Name = "firstButton"
        Me.firstButton.Size = New System.Drawing.Size(36, 23)
        Me.firstButton.TabIndex = 9
        Me.firstButton.Text = "|  <"
        Me.firstButton.UseVisualStyleBackColor = True
        '
        'lastButton
        '
        Me.lastButton.Location = New System.Drawing.Point(147, 40)
        Me.lastButton.Name = "lastButton"
        Me.lastButton.Size = New System.Drawing.Size(36, 23)
        Me.lastButton.TabIndex = 10
        Me.lastButton.Text = ">  |"
        Me.lastButton.UseVisualStyleBackColor = True
        '
        'previousButton
        '
        Me.previousButton.Location = New System.Drawing.Point(55, 40)
        Me.previousButton.Name = "previousButton"
        Me.previousButton.Size = New System.Drawing.Size(36, 23)
        Me.previousButton.TabIndex = 11
        Me.previousButton.Text = "<"
        Me.previousButton.UseVisualStyleBackColor = True
        '
        'nextButton
        '
        Me.nextButton.Location = New System.Drawing.Point(101, 40)
        Me.nextButton.Name = "nextButton"
        Me.nextButton.Size = New System.Drawing.Size(36, 23)
        Me.nextButton.TabIndex = 12
        Me.nextButton.Text = ">"
        Me.nextButton.UseVisualStyleBackColor = True
        '
        'navigateGroupBox
        '
        Me.navigateGroupBox.Controls.Add(Me.recordDetailsLabel)
        Me.navigateGroupBox.Controls.Add(Me.Label1)
        Me.navigateGroupBox.Controls.Add(Me.lastButton)
        Me.navigateGroupBox.Controls.Add(Me.nextButton)
        Me.navigateGroupBox.Controls.Add(Me.firstButton)
        Me.navigateGroupBox.Controls.Add(Me.previousButton)
        Me.navigateGroupBox.Location = New System.Drawing.Point(11, 95)
        Me.navigateGroupBox.Name = "navigateGroupBox"
        Me.navigateGroupBox.Size = New System.Drawing.Size(192, 69)
        Me.navigateGroupBox.TabIndex = 13
        Me.navigateGroupBox.TabStop = False
        Me.navigateGroupBox.Text = "Navigate:"
        '
        'recordDetailsLabel
        '
        Me.recordDetailsLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.recordDetailsLabel.Location = New System.Drawing.Point(58, 16)
        Me.recordDetailsLabel.Name = "recordDetailsLabel"
        Me.recordDetailsLabel.Size = New System.Drawing.Size(79, 21)
        Me.recordDetailsLabel.TabIndex = 14
        Me.recordDetailsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Record:"
        '
        'addButton
        '
        Me.addButton.Location = New System.Drawing.Point(221, 105)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(88, 23)
        Me.addButton.TabIndex = 0
        Me.addButton.Text = "&Add"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'editButton
        '
        Me.editButton.CausesValidation = False
        Me.editButton.Location = New System.Drawing.Point(326, 105)
        Me.editButton.Name = "editButton"
        Me.editButton.Size = New System.Drawing.Size(87, 23)
        Me.editButton.TabIndex = 15
        Me.editButton.Text = "&Edit"
        Me.editButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.CausesValidation = False
        Me.deleteButton.Location = New System.Drawing.Point(221, 134)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(88, 23)
        Me.deleteButton.TabIndex = 16
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Enabled = False
        Me.saveButton.Location = New System.Drawing.Point(326, 134)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(88, 23)
        Me.saveButton.TabIndex = 8
        Me.saveButton.Text = "&Save"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(804, 24)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "FK_Vehicle_Customer"
        Me.CustomerBindingSource.DataSource = Me.VehicleBindingSource
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'CustomerDataGridView1
        '
        Me.CustomerDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RentalDate, Me.FName, Me.LName, Me.Street, Me.City, Me.State, Me.Zip, Me.Phone, Me.Drivers_License})
        Me.CustomerDataGridView1.Location = New System.Drawing.Point(12, 180)
        Me.CustomerDataGridView1.Name = "CustomerDataGridView1"
        Me.CustomerDataGridView1.Size = New System.Drawing.Size(862, 220)
        Me.CustomerDataGridView1.TabIndex = 9
        '
        'VehicleTableAdapter
        '
        Me.VehicleTableAdapter.ClearBeforeFill = True
        '
        'RentalDate
        '
        Me.RentalDate.DataPropertyName = "RentalDate"
        Me.RentalDate.FillWeight = 70.0!
        Me.RentalDate.HeaderText = "RentalDate"
        Me.RentalDate.Name = "RentalDate"
        Me.RentalDate.Width = 70
        '
        'FName
        '
        Me.FName.DataPropertyName = "FName"
        Me.FName.FillWeight = 70.0!
        Me.FName.HeaderText = "FName"
        Me.FName.Name = "FName"
        Me.FName.Width = 70
        '
        'LName
        '
        Me.LName.DataPropertyName = "LName"
        Me.LName.HeaderText = "LName"
        Me.LName.Name = "LName"
        '
        'Street
        '
        Me.Street.DataPropertyName = "Street"
        Me.Street.HeaderText = "Street"
        Me.Street.Name = "Street"
        '
        'City
        '
        Me.City.DataPropertyName = "City"
        Me.City.FillWeight = 60.0!
        Me.City.HeaderText = "City"
        Me.City.Name = "City"
        Me.City.Width = 60
        '
        'State
        '
        Me.State.DataPropertyName = "State"
        Me.State.FillWeight = 35.0!
        Me.State.HeaderText = "State"
        Me.State.Name = "State"
        Me.State.Width = 35
        '
        'Zip
        '
        Me.Zip.DataPropertyName = "Zip"
        Me.Zip.FillWeight = 60.0!
        Me.Zip.HeaderText = "Zip"
        Me.Zip.Name = "Zip"
        Me.Zip.Width = 60
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        Me.Phone.HeaderText = "Phone"
        Me.Phone.Name = "Phone"
        '
        'Drivers_License
        '
        Me.Drivers_License.DataPropertyName = "Drivers_License"
        Me.Drivers_License.FillWeight = 90.0!
        Me.Drivers_License.HeaderText = "Drivers_License"
        Me.Drivers_License.Name = "Drivers_License"
        Me.Drivers_License.Width = 90
        '
        'vehicleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 424)
        Me.Controls.Add(Me.CustomerDataGridView1)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.editButton)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.navigateGroupBox)
        Me.Controls.Add(Inv_IDLabel)
        Me.Controls.Add(Me.Inv_IDTextBox)
        Me.Controls.Add(Manuf_NameLabel)
        Me.Controls.Add(Me.Manuf_NameTextBox)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelTextBox)
        Me.Controls.Add(CarSizeLabel)
        Me.Controls.Add(Me.CarSizeTextBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "vehicleForm"
        Me.Text = "Vehicles and Customers Renting"
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarsDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navigateGroupBox.ResumeLayout(False)
        Me.navigateGroupBox.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Inv_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Manuf_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CarSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents firstButton As System.Windows.Forms.Button
    Friend WithEvents lastButton As System.Windows.Forms.Button
    Friend WithEvents previousButton As System.Windows.Forms.Button
    Friend WithEvents nextButton As System.Windows.Forms.Button
    Friend WithEvents navigateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents editButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents recordDetailsLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarsDataSet1 As Ch5_Update_DB_One_Table.CarsDataSet1
    Friend WithEvents CustomerTableAdapter As Ch5_Update_DB_One_Table.CarsDataSet1TableAdapters.CustomerTableAdapter
    Friend WithEvents CustomerDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents VehicleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleTableAdapter As Ch5_Update_DB_One_Table.CarsDataSet1TableAdapters.VehicleTableAdapter
    Friend WithEvents RentalDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Street As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents City As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Drivers_License As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
