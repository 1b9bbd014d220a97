<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim REG_IDLabel As System.Windows.Forms.Label
        Dim Land_IDLabel As System.Windows.Forms.Label
        Dim Land_TypeLabel As System.Windows.Forms.Label
        Dim Registered_DateLabel As System.Windows.Forms.Label
        Dim Owned_byLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.RegistrationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegistrationTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.RegistrationTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.RegistrationBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.RegistrationBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.REG_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Registered_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Owned_byTextBox = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        REG_IDLabel = New System.Windows.Forms.Label()
        Land_IDLabel = New System.Windows.Forms.Label()
        Land_TypeLabel = New System.Windows.Forms.Label()
        Registered_DateLabel = New System.Windows.Forms.Label()
        Owned_byLabel = New System.Windows.Forms.Label()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrationBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RegistrationBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'REG_IDLabel
        '
        REG_IDLabel.AutoSize = True
        REG_IDLabel.Location = New System.Drawing.Point(16, 94)
        REG_IDLabel.Name = "REG_IDLabel"
        REG_IDLabel.Size = New System.Drawing.Size(47, 13)
        REG_IDLabel.TabIndex = 1
        REG_IDLabel.Text = "REG ID:"
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(16, 120)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 3
        Land_IDLabel.Text = "Land ID:"
        '
        'Land_TypeLabel
        '
        Land_TypeLabel.AutoSize = True
        Land_TypeLabel.Location = New System.Drawing.Point(16, 146)
        Land_TypeLabel.Name = "Land_TypeLabel"
        Land_TypeLabel.Size = New System.Drawing.Size(61, 13)
        Land_TypeLabel.TabIndex = 5
        Land_TypeLabel.Text = "Land Type:"
        '
        'Registered_DateLabel
        '
        Registered_DateLabel.AutoSize = True
        Registered_DateLabel.Location = New System.Drawing.Point(16, 173)
        Registered_DateLabel.Name = "Registered_DateLabel"
        Registered_DateLabel.Size = New System.Drawing.Size(87, 13)
        Registered_DateLabel.TabIndex = 7
        Registered_DateLabel.Text = "Registered Date:"
        '
        'Owned_byLabel
        '
        Owned_byLabel.AutoSize = True
        Owned_byLabel.Location = New System.Drawing.Point(16, 198)
        Owned_byLabel.Name = "Owned_byLabel"
        Owned_byLabel.Size = New System.Drawing.Size(58, 13)
        Owned_byLabel.TabIndex = 9
        Owned_byLabel.Text = "Owned by:"
        '
        'Land_Management_SystemDataSet
        '
        Me.Land_Management_SystemDataSet.DataSetName = "Land_Management_SystemDataSet"
        Me.Land_Management_SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegistrationBindingSource
        '
        Me.RegistrationBindingSource.DataMember = "Registration"
        Me.RegistrationBindingSource.DataSource = Me.Land_Management_SystemDataSet
        '
        'RegistrationTableAdapter
        '
        Me.RegistrationTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FixedTableAdapter = Nothing
        Me.TableAdapterManager.For_SaleTableAdapter = Nothing
        Me.TableAdapterManager.General_LandsTableAdapter = Nothing
        Me.TableAdapterManager.RegistrationTableAdapter = Me.RegistrationTableAdapter
        Me.TableAdapterManager.UpdateOrder = EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RegistrationBindingNavigator
        '
        Me.RegistrationBindingNavigator.AddNewItem = Nothing
        Me.RegistrationBindingNavigator.BindingSource = Me.RegistrationBindingSource
        Me.RegistrationBindingNavigator.CountItem = Nothing
        Me.RegistrationBindingNavigator.DeleteItem = Nothing
        Me.RegistrationBindingNavigator.Dock = System.Windows.Forms.DockStyle.Right
        Me.RegistrationBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationBindingNavigatorSaveItem, Me.BindingNavigatorSeparator})
        Me.RegistrationBindingNavigator.Location = New System.Drawing.Point(330, 0)
        Me.RegistrationBindingNavigator.MoveFirstItem = Nothing
        Me.RegistrationBindingNavigator.MoveLastItem = Nothing
        Me.RegistrationBindingNavigator.MoveNextItem = Nothing
        Me.RegistrationBindingNavigator.MovePreviousItem = Nothing
        Me.RegistrationBindingNavigator.Name = "RegistrationBindingNavigator"
        Me.RegistrationBindingNavigator.PositionItem = Nothing
        Me.RegistrationBindingNavigator.Size = New System.Drawing.Size(24, 307)
        Me.RegistrationBindingNavigator.TabIndex = 0
        Me.RegistrationBindingNavigator.Text = "BindingNavigator1"
        '
        'RegistrationBindingNavigatorSaveItem
        '
        Me.RegistrationBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RegistrationBindingNavigatorSaveItem.Image = CType(resources.GetObject("RegistrationBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.RegistrationBindingNavigatorSaveItem.Name = "RegistrationBindingNavigatorSaveItem"
        Me.RegistrationBindingNavigatorSaveItem.Size = New System.Drawing.Size(21, 20)
        Me.RegistrationBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(21, 6)
        '
        'REG_IDTextBox
        '
        Me.REG_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegistrationBindingSource, "REG_ID", True))
        Me.REG_IDTextBox.Location = New System.Drawing.Point(109, 91)
        Me.REG_IDTextBox.Name = "REG_IDTextBox"
        Me.REG_IDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.REG_IDTextBox.TabIndex = 2
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegistrationBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(109, 117)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Land_IDTextBox.TabIndex = 4
        '
        'Land_TypeTextBox
        '
        Me.Land_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegistrationBindingSource, "Land_Type", True))
        Me.Land_TypeTextBox.Location = New System.Drawing.Point(109, 143)
        Me.Land_TypeTextBox.Name = "Land_TypeTextBox"
        Me.Land_TypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Land_TypeTextBox.TabIndex = 6
        '
        'Registered_DateDateTimePicker
        '
        Me.Registered_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegistrationBindingSource, "Registered_Date", True))
        Me.Registered_DateDateTimePicker.Location = New System.Drawing.Point(109, 169)
        Me.Registered_DateDateTimePicker.Name = "Registered_DateDateTimePicker"
        Me.Registered_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Registered_DateDateTimePicker.TabIndex = 8
        '
        'Owned_byTextBox
        '
        Me.Owned_byTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegistrationBindingSource, "Owned_by", True))
        Me.Owned_byTextBox.Location = New System.Drawing.Point(109, 195)
        Me.Owned_byTextBox.Name = "Owned_byTextBox"
        Me.Owned_byTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Owned_byTextBox.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(234, 261)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 307)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(REG_IDLabel)
        Me.Controls.Add(Me.REG_IDTextBox)
        Me.Controls.Add(Land_IDLabel)
        Me.Controls.Add(Me.Land_IDTextBox)
        Me.Controls.Add(Land_TypeLabel)
        Me.Controls.Add(Me.Land_TypeTextBox)
        Me.Controls.Add(Registered_DateLabel)
        Me.Controls.Add(Me.Registered_DateDateTimePicker)
        Me.Controls.Add(Owned_byLabel)
        Me.Controls.Add(Me.Owned_byTextBox)
        Me.Controls.Add(Me.RegistrationBindingNavigator)
        Me.Name = "Form8"
        Me.Text = "Enter Details"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrationBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RegistrationBindingNavigator.ResumeLayout(False)
        Me.RegistrationBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Land_Management_SystemDataSet As Land_Management_SystemDataSet
    Friend WithEvents RegistrationBindingSource As BindingSource
    Friend WithEvents RegistrationTableAdapter As Land_Management_SystemDataSetTableAdapters.RegistrationTableAdapter
    Friend WithEvents TableAdapterManager As Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RegistrationBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents RegistrationBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents REG_IDTextBox As TextBox
    Friend WithEvents Land_IDTextBox As TextBox
    Friend WithEvents Land_TypeTextBox As TextBox
    Friend WithEvents Registered_DateDateTimePicker As DateTimePicker
    Friend WithEvents Owned_byTextBox As TextBox
    Friend WithEvents btnCancel As Button
End Class
