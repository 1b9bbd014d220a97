<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Land_IDLabel As System.Windows.Forms.Label
        Dim Land_TypeLabel As System.Windows.Forms.Label
        Dim Land_SizeLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim DistrictLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim RegisteredLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.General_LandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.General_LandsTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.General_LandsTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.General_LandsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.General_LandsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Land_SizeTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.DistrictTextBox = New System.Windows.Forms.TextBox()
        Me.RegionTextBox = New System.Windows.Forms.TextBox()
        Me.RegisteredCheckBox = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Land_IDLabel = New System.Windows.Forms.Label()
        Land_TypeLabel = New System.Windows.Forms.Label()
        Land_SizeLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        DistrictLabel = New System.Windows.Forms.Label()
        RegionLabel = New System.Windows.Forms.Label()
        RegisteredLabel = New System.Windows.Forms.Label()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.General_LandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.General_LandsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.General_LandsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(54, 27)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 1
        Land_IDLabel.Text = "Land ID:"
        '
        'Land_TypeLabel
        '
        Land_TypeLabel.AutoSize = True
        Land_TypeLabel.Location = New System.Drawing.Point(54, 53)
        Land_TypeLabel.Name = "Land_TypeLabel"
        Land_TypeLabel.Size = New System.Drawing.Size(61, 13)
        Land_TypeLabel.TabIndex = 3
        Land_TypeLabel.Text = "Land Type:"
        '
        'Land_SizeLabel
        '
        Land_SizeLabel.AutoSize = True
        Land_SizeLabel.Location = New System.Drawing.Point(54, 79)
        Land_SizeLabel.Name = "Land_SizeLabel"
        Land_SizeLabel.Size = New System.Drawing.Size(57, 13)
        Land_SizeLabel.TabIndex = 5
        Land_SizeLabel.Text = "Land Size:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(54, 105)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 7
        LocationLabel.Text = "Location:"
        '
        'DistrictLabel
        '
        DistrictLabel.AutoSize = True
        DistrictLabel.Location = New System.Drawing.Point(54, 131)
        DistrictLabel.Name = "DistrictLabel"
        DistrictLabel.Size = New System.Drawing.Size(42, 13)
        DistrictLabel.TabIndex = 9
        DistrictLabel.Text = "District:"
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.Location = New System.Drawing.Point(54, 157)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(44, 13)
        RegionLabel.TabIndex = 11
        RegionLabel.Text = "Region:"
        '
        'RegisteredLabel
        '
        RegisteredLabel.AutoSize = True
        RegisteredLabel.Location = New System.Drawing.Point(54, 185)
        RegisteredLabel.Name = "RegisteredLabel"
        RegisteredLabel.Size = New System.Drawing.Size(61, 13)
        RegisteredLabel.TabIndex = 13
        RegisteredLabel.Text = "Registered:"
        '
        'Land_Management_SystemDataSet
        '
        Me.Land_Management_SystemDataSet.DataSetName = "Land_Management_SystemDataSet"
        Me.Land_Management_SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'General_LandsBindingSource
        '
        Me.General_LandsBindingSource.DataMember = "General Lands"
        Me.General_LandsBindingSource.DataSource = Me.Land_Management_SystemDataSet
        '
        'General_LandsTableAdapter
        '
        Me.General_LandsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FixedTableAdapter = Nothing
        Me.TableAdapterManager.For_SaleTableAdapter = Nothing
        Me.TableAdapterManager.General_LandsTableAdapter = Me.General_LandsTableAdapter
        Me.TableAdapterManager.RegistrationTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'General_LandsBindingNavigator
        '
        Me.General_LandsBindingNavigator.AddNewItem = Nothing
        Me.General_LandsBindingNavigator.BindingSource = Me.General_LandsBindingSource
        Me.General_LandsBindingNavigator.CountItem = Nothing
        Me.General_LandsBindingNavigator.DeleteItem = Nothing
        Me.General_LandsBindingNavigator.Dock = System.Windows.Forms.DockStyle.Right
        Me.General_LandsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.General_LandsBindingNavigatorSaveItem, Me.ToolStripSeparator1})
        Me.General_LandsBindingNavigator.Location = New System.Drawing.Point(287, 0)
        Me.General_LandsBindingNavigator.MoveFirstItem = Nothing
        Me.General_LandsBindingNavigator.MoveLastItem = Nothing
        Me.General_LandsBindingNavigator.MoveNextItem = Nothing
        Me.General_LandsBindingNavigator.MovePreviousItem = Nothing
        Me.General_LandsBindingNavigator.Name = "General_LandsBindingNavigator"
        Me.General_LandsBindingNavigator.PositionItem = Nothing
        Me.General_LandsBindingNavigator.Size = New System.Drawing.Size(24, 274)
        Me.General_LandsBindingNavigator.TabIndex = 0
        Me.General_LandsBindingNavigator.Text = "BindingNavigator1"
        '
        'General_LandsBindingNavigatorSaveItem
        '
        Me.General_LandsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.General_LandsBindingNavigatorSaveItem.Image = CType(resources.GetObject("General_LandsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.General_LandsBindingNavigatorSaveItem.Name = "General_LandsBindingNavigatorSaveItem"
        Me.General_LandsBindingNavigatorSaveItem.Size = New System.Drawing.Size(21, 20)
        Me.General_LandsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(21, 6)
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(121, 24)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Land_IDTextBox.TabIndex = 2
        '
        'Land_TypeTextBox
        '
        Me.Land_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Land_Type", True))
        Me.Land_TypeTextBox.Location = New System.Drawing.Point(121, 50)
        Me.Land_TypeTextBox.Name = "Land_TypeTextBox"
        Me.Land_TypeTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Land_TypeTextBox.TabIndex = 4
        '
        'Land_SizeTextBox
        '
        Me.Land_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Land_Size", True))
        Me.Land_SizeTextBox.Location = New System.Drawing.Point(121, 76)
        Me.Land_SizeTextBox.Name = "Land_SizeTextBox"
        Me.Land_SizeTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Land_SizeTextBox.TabIndex = 6
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(121, 102)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(104, 20)
        Me.LocationTextBox.TabIndex = 8
        '
        'DistrictTextBox
        '
        Me.DistrictTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "District", True))
        Me.DistrictTextBox.Location = New System.Drawing.Point(121, 128)
        Me.DistrictTextBox.Name = "DistrictTextBox"
        Me.DistrictTextBox.Size = New System.Drawing.Size(104, 20)
        Me.DistrictTextBox.TabIndex = 10
        '
        'RegionTextBox
        '
        Me.RegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Region", True))
        Me.RegionTextBox.Location = New System.Drawing.Point(121, 154)
        Me.RegionTextBox.Name = "RegionTextBox"
        Me.RegionTextBox.Size = New System.Drawing.Size(104, 20)
        Me.RegionTextBox.TabIndex = 12
        '
        'RegisteredCheckBox
        '
        Me.RegisteredCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.General_LandsBindingSource, "Registered", True))
        Me.RegisteredCheckBox.Location = New System.Drawing.Point(121, 180)
        Me.RegisteredCheckBox.Name = "RegisteredCheckBox"
        Me.RegisteredCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.RegisteredCheckBox.TabIndex = 14
        Me.RegisteredCheckBox.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(209, 237)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 274)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Land_IDLabel)
        Me.Controls.Add(Me.Land_IDTextBox)
        Me.Controls.Add(Land_TypeLabel)
        Me.Controls.Add(Me.Land_TypeTextBox)
        Me.Controls.Add(Land_SizeLabel)
        Me.Controls.Add(Me.Land_SizeTextBox)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(DistrictLabel)
        Me.Controls.Add(Me.DistrictTextBox)
        Me.Controls.Add(RegionLabel)
        Me.Controls.Add(Me.RegionTextBox)
        Me.Controls.Add(RegisteredLabel)
        Me.Controls.Add(Me.RegisteredCheckBox)
        Me.Controls.Add(Me.General_LandsBindingNavigator)
        Me.Name = "Form7"
        Me.Text = "Enter Details"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.General_LandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.General_LandsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General_LandsBindingNavigator.ResumeLayout(False)
        Me.General_LandsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Land_Management_SystemDataSet As EndOfSemProject.Land_Management_SystemDataSet
    Friend WithEvents General_LandsBindingSource As BindingSource
    Friend WithEvents General_LandsTableAdapter As EndOfSemProject.Land_Management_SystemDataSetTableAdapters.General_LandsTableAdapter
    Friend WithEvents TableAdapterManager As EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents General_LandsBindingNavigator As BindingNavigator
    Friend WithEvents General_LandsBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Land_IDTextBox As TextBox
    Friend WithEvents Land_TypeTextBox As TextBox
    Friend WithEvents Land_SizeTextBox As TextBox
    Friend WithEvents LocationTextBox As TextBox
    Friend WithEvents DistrictTextBox As TextBox
    Friend WithEvents RegionTextBox As TextBox
    Friend WithEvents RegisteredCheckBox As CheckBox
    Friend WithEvents btnCancel As Button
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
End Class
