<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Dim Fixed_IDLabel As System.Windows.Forms.Label
        Dim Land_IDLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Registered_ByLabel As System.Windows.Forms.Label
        Dim Owned_ByLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.FixedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FixedTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.FixedTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.FixedBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Fixed_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Registered_ByTextBox = New System.Windows.Forms.TextBox()
        Me.Owned_ByTextBox = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.FixedBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Fixed_IDLabel = New System.Windows.Forms.Label()
        Land_IDLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Registered_ByLabel = New System.Windows.Forms.Label()
        Owned_ByLabel = New System.Windows.Forms.Label()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FixedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FixedBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FixedBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fixed_IDLabel
        '
        Fixed_IDLabel.AutoSize = True
        Fixed_IDLabel.Location = New System.Drawing.Point(48, 76)
        Fixed_IDLabel.Name = "Fixed_IDLabel"
        Fixed_IDLabel.Size = New System.Drawing.Size(49, 13)
        Fixed_IDLabel.TabIndex = 1
        Fixed_IDLabel.Text = "Fixed ID:"
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(48, 102)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 3
        Land_IDLabel.Text = "Land ID:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(48, 128)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 5
        LocationLabel.Text = "Location:"
        '
        'Registered_ByLabel
        '
        Registered_ByLabel.AutoSize = True
        Registered_ByLabel.Location = New System.Drawing.Point(48, 154)
        Registered_ByLabel.Name = "Registered_ByLabel"
        Registered_ByLabel.Size = New System.Drawing.Size(76, 13)
        Registered_ByLabel.TabIndex = 7
        Registered_ByLabel.Text = "Registered By:"
        '
        'Owned_ByLabel
        '
        Owned_ByLabel.AutoSize = True
        Owned_ByLabel.Location = New System.Drawing.Point(48, 180)
        Owned_ByLabel.Name = "Owned_ByLabel"
        Owned_ByLabel.Size = New System.Drawing.Size(59, 13)
        Owned_ByLabel.TabIndex = 9
        Owned_ByLabel.Text = "Owned By:"
        '
        'Land_Management_SystemDataSet
        '
        Me.Land_Management_SystemDataSet.DataSetName = "Land_Management_SystemDataSet"
        Me.Land_Management_SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FixedBindingSource
        '
        Me.FixedBindingSource.DataMember = "Fixed"
        Me.FixedBindingSource.DataSource = Me.Land_Management_SystemDataSet
        '
        'FixedTableAdapter
        '
        Me.FixedTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FixedTableAdapter = Me.FixedTableAdapter
        Me.TableAdapterManager.For_SaleTableAdapter = Nothing
        Me.TableAdapterManager.General_LandsTableAdapter = Nothing
        Me.TableAdapterManager.RegistrationTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FixedBindingNavigator
        '
        Me.FixedBindingNavigator.AddNewItem = Nothing
        Me.FixedBindingNavigator.BindingSource = Me.FixedBindingSource
        Me.FixedBindingNavigator.CountItem = Nothing
        Me.FixedBindingNavigator.DeleteItem = Nothing
        Me.FixedBindingNavigator.Dock = System.Windows.Forms.DockStyle.Right
        Me.FixedBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FixedBindingNavigatorSaveItem, Me.BindingNavigatorSeparator})
        Me.FixedBindingNavigator.Location = New System.Drawing.Point(260, 0)
        Me.FixedBindingNavigator.MoveFirstItem = Nothing
        Me.FixedBindingNavigator.MoveLastItem = Nothing
        Me.FixedBindingNavigator.MoveNextItem = Nothing
        Me.FixedBindingNavigator.MovePreviousItem = Nothing
        Me.FixedBindingNavigator.Name = "FixedBindingNavigator"
        Me.FixedBindingNavigator.PositionItem = Nothing
        Me.FixedBindingNavigator.Size = New System.Drawing.Size(24, 261)
        Me.FixedBindingNavigator.TabIndex = 0
        Me.FixedBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(21, 6)
        '
        'Fixed_IDTextBox
        '
        Me.Fixed_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Fixed_ID", True))
        Me.Fixed_IDTextBox.Location = New System.Drawing.Point(130, 73)
        Me.Fixed_IDTextBox.Name = "Fixed_IDTextBox"
        Me.Fixed_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Fixed_IDTextBox.TabIndex = 2
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(130, 99)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Land_IDTextBox.TabIndex = 4
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(130, 125)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LocationTextBox.TabIndex = 6
        '
        'Registered_ByTextBox
        '
        Me.Registered_ByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Registered_By", True))
        Me.Registered_ByTextBox.Location = New System.Drawing.Point(130, 151)
        Me.Registered_ByTextBox.Name = "Registered_ByTextBox"
        Me.Registered_ByTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Registered_ByTextBox.TabIndex = 8
        '
        'Owned_ByTextBox
        '
        Me.Owned_ByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Owned_By", True))
        Me.Owned_ByTextBox.Location = New System.Drawing.Point(130, 177)
        Me.Owned_ByTextBox.Name = "Owned_ByTextBox"
        Me.Owned_ByTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Owned_ByTextBox.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(171, 226)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FixedBindingNavigatorSaveItem
        '
        Me.FixedBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FixedBindingNavigatorSaveItem.Image = CType(resources.GetObject("FixedBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FixedBindingNavigatorSaveItem.Name = "FixedBindingNavigatorSaveItem"
        Me.FixedBindingNavigatorSaveItem.Size = New System.Drawing.Size(21, 20)
        Me.FixedBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Fixed_IDLabel)
        Me.Controls.Add(Me.Fixed_IDTextBox)
        Me.Controls.Add(Land_IDLabel)
        Me.Controls.Add(Me.Land_IDTextBox)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Registered_ByLabel)
        Me.Controls.Add(Me.Registered_ByTextBox)
        Me.Controls.Add(Owned_ByLabel)
        Me.Controls.Add(Me.Owned_ByTextBox)
        Me.Controls.Add(Me.FixedBindingNavigator)
        Me.Name = "Form13"
        Me.Text = "Enter Details"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FixedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FixedBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FixedBindingNavigator.ResumeLayout(False)
        Me.FixedBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Land_Management_SystemDataSet As EndOfSemProject.Land_Management_SystemDataSet
    Friend WithEvents FixedBindingSource As BindingSource
    Friend WithEvents FixedTableAdapter As EndOfSemProject.Land_Management_SystemDataSetTableAdapters.FixedTableAdapter
    Friend WithEvents TableAdapterManager As EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FixedBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents FixedBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Fixed_IDTextBox As TextBox
    Friend WithEvents Land_IDTextBox As TextBox
    Friend WithEvents LocationTextBox As TextBox
    Friend WithEvents Registered_ByTextBox As TextBox
    Friend WithEvents Owned_ByTextBox As TextBox
    Friend WithEvents btnCancel As Button
End Class
