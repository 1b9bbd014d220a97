<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim Sale_IDLabel As System.Windows.Forms.Label
        Dim Land_IDLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Registered_byLabel As System.Windows.Forms.Label
        Dim Assumed_PriceLabel As System.Windows.Forms.Label
        Dim Land_TypeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.For_SaleBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Sale_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Registered_byTextBox = New System.Windows.Forms.TextBox()
        Me.Assumed_PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Land_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.For_SaleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.For_SaleTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.For_SaleTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.For_SaleBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Sale_IDLabel = New System.Windows.Forms.Label()
        Land_IDLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Registered_byLabel = New System.Windows.Forms.Label()
        Assumed_PriceLabel = New System.Windows.Forms.Label()
        Land_TypeLabel = New System.Windows.Forms.Label()
        CType(Me.For_SaleBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.For_SaleBindingNavigator.SuspendLayout()
        CType(Me.For_SaleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sale_IDLabel
        '
        Sale_IDLabel.AutoSize = True
        Sale_IDLabel.Location = New System.Drawing.Point(21, 51)
        Sale_IDLabel.Name = "Sale_IDLabel"
        Sale_IDLabel.Size = New System.Drawing.Size(45, 13)
        Sale_IDLabel.TabIndex = 1
        Sale_IDLabel.Text = "Sale ID:"
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(21, 77)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 3
        Land_IDLabel.Text = "Land ID:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(21, 103)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 5
        LocationLabel.Text = "Location:"
        '
        'Registered_byLabel
        '
        Registered_byLabel.AutoSize = True
        Registered_byLabel.Location = New System.Drawing.Point(21, 129)
        Registered_byLabel.Name = "Registered_byLabel"
        Registered_byLabel.Size = New System.Drawing.Size(75, 13)
        Registered_byLabel.TabIndex = 7
        Registered_byLabel.Text = "Registered by:"
        '
        'Assumed_PriceLabel
        '
        Assumed_PriceLabel.AutoSize = True
        Assumed_PriceLabel.Location = New System.Drawing.Point(21, 155)
        Assumed_PriceLabel.Name = "Assumed_PriceLabel"
        Assumed_PriceLabel.Size = New System.Drawing.Size(80, 13)
        Assumed_PriceLabel.TabIndex = 9
        Assumed_PriceLabel.Text = "Assumed Price:"
        '
        'Land_TypeLabel
        '
        Land_TypeLabel.AutoSize = True
        Land_TypeLabel.Location = New System.Drawing.Point(21, 181)
        Land_TypeLabel.Name = "Land_TypeLabel"
        Land_TypeLabel.Size = New System.Drawing.Size(61, 13)
        Land_TypeLabel.TabIndex = 11
        Land_TypeLabel.Text = "Land Type:"
        '
        'For_SaleBindingNavigator
        '
        Me.For_SaleBindingNavigator.AddNewItem = Nothing
        Me.For_SaleBindingNavigator.BindingSource = Me.For_SaleBindingSource
        Me.For_SaleBindingNavigator.CountItem = Nothing
        Me.For_SaleBindingNavigator.DeleteItem = Nothing
        Me.For_SaleBindingNavigator.Dock = System.Windows.Forms.DockStyle.Right
        Me.For_SaleBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.For_SaleBindingNavigatorSaveItem, Me.BindingNavigatorSeparator})
        Me.For_SaleBindingNavigator.Location = New System.Drawing.Point(260, 0)
        Me.For_SaleBindingNavigator.MoveFirstItem = Nothing
        Me.For_SaleBindingNavigator.MoveLastItem = Nothing
        Me.For_SaleBindingNavigator.MoveNextItem = Nothing
        Me.For_SaleBindingNavigator.MovePreviousItem = Nothing
        Me.For_SaleBindingNavigator.Name = "For_SaleBindingNavigator"
        Me.For_SaleBindingNavigator.PositionItem = Nothing
        Me.For_SaleBindingNavigator.Size = New System.Drawing.Size(24, 282)
        Me.For_SaleBindingNavigator.TabIndex = 0
        Me.For_SaleBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(21, 6)
        '
        'Sale_IDTextBox
        '
        Me.Sale_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Sale_ID", True))
        Me.Sale_IDTextBox.Location = New System.Drawing.Point(107, 48)
        Me.Sale_IDTextBox.Name = "Sale_IDTextBox"
        Me.Sale_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sale_IDTextBox.TabIndex = 2
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(107, 74)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Land_IDTextBox.TabIndex = 4
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(107, 100)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LocationTextBox.TabIndex = 6
        '
        'Registered_byTextBox
        '
        Me.Registered_byTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Registered_by", True))
        Me.Registered_byTextBox.Location = New System.Drawing.Point(107, 126)
        Me.Registered_byTextBox.Name = "Registered_byTextBox"
        Me.Registered_byTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Registered_byTextBox.TabIndex = 8
        '
        'Assumed_PriceTextBox
        '
        Me.Assumed_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Assumed_Price", True))
        Me.Assumed_PriceTextBox.Location = New System.Drawing.Point(107, 152)
        Me.Assumed_PriceTextBox.Name = "Assumed_PriceTextBox"
        Me.Assumed_PriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Assumed_PriceTextBox.TabIndex = 10
        '
        'Land_TypeTextBox
        '
        Me.Land_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Land_Type", True))
        Me.Land_TypeTextBox.Location = New System.Drawing.Point(107, 178)
        Me.Land_TypeTextBox.Name = "Land_TypeTextBox"
        Me.Land_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Land_TypeTextBox.TabIndex = 12
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(153, 247)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'For_SaleBindingSource
        '
        Me.For_SaleBindingSource.DataMember = "For Sale"
        Me.For_SaleBindingSource.DataSource = Me.Land_Management_SystemDataSet
        '
        'Land_Management_SystemDataSet
        '
        Me.Land_Management_SystemDataSet.DataSetName = "Land_Management_SystemDataSet"
        Me.Land_Management_SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'For_SaleTableAdapter
        '
        Me.For_SaleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.For_SaleTableAdapter = Me.For_SaleTableAdapter
        Me.TableAdapterManager.General_LandsTableAdapter = Nothing
        Me.TableAdapterManager.RegistrationTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'For_SaleBindingNavigatorSaveItem
        '
        Me.For_SaleBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.For_SaleBindingNavigatorSaveItem.Image = CType(resources.GetObject("For_SaleBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.For_SaleBindingNavigatorSaveItem.Name = "For_SaleBindingNavigatorSaveItem"
        Me.For_SaleBindingNavigatorSaveItem.Size = New System.Drawing.Size(21, 20)
        Me.For_SaleBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 282)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Sale_IDLabel)
        Me.Controls.Add(Me.Sale_IDTextBox)
        Me.Controls.Add(Land_IDLabel)
        Me.Controls.Add(Me.Land_IDTextBox)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Registered_byLabel)
        Me.Controls.Add(Me.Registered_byTextBox)
        Me.Controls.Add(Assumed_PriceLabel)
        Me.Controls.Add(Me.Assumed_PriceTextBox)
        Me.Controls.Add(Land_TypeLabel)
        Me.Controls.Add(Me.Land_TypeTextBox)
        Me.Controls.Add(Me.For_SaleBindingNavigator)
        Me.Name = "Form2"
        Me.Text = "Enter Details"
        CType(Me.For_SaleBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.For_SaleBindingNavigator.ResumeLayout(False)
        Me.For_SaleBindingNavigator.PerformLayout()
        CType(Me.For_SaleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Land_Management_SystemDataSet As Land_Management_SystemDataSet
    Friend WithEvents For_SaleBindingSource As BindingSource
    Friend WithEvents For_SaleTableAdapter As Land_Management_SystemDataSetTableAdapters.For_SaleTableAdapter
    Friend WithEvents TableAdapterManager As Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents For_SaleBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents For_SaleBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Sale_IDTextBox As TextBox
    Friend WithEvents Land_IDTextBox As TextBox
    Friend WithEvents LocationTextBox As TextBox
    Friend WithEvents Registered_byTextBox As TextBox
    Friend WithEvents Assumed_PriceTextBox As TextBox
    Friend WithEvents Land_TypeTextBox As TextBox
    Friend WithEvents btnCancel As Button
End Class
