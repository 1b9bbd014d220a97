<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form12
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.FixedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FixedTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.FixedTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.FixedBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FixedBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FixedDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preview = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.FillByFIDToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Fixed_IDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Fixed_IDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByFIDToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FixedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FixedBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FixedBindingNavigator.SuspendLayout()
        CType(Me.FixedDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByFIDToolStrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.FixedBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FixedBindingNavigator.BindingSource = Me.FixedBindingSource
        Me.FixedBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FixedBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FixedBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FixedBindingNavigatorSaveItem})
        Me.FixedBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.FixedBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FixedBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FixedBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FixedBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FixedBindingNavigator.Name = "FixedBindingNavigator"
        Me.FixedBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FixedBindingNavigator.Size = New System.Drawing.Size(793, 25)
        Me.FixedBindingNavigator.TabIndex = 0
        Me.FixedBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FixedBindingNavigatorSaveItem
        '
        Me.FixedBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FixedBindingNavigatorSaveItem.Image = CType(resources.GetObject("FixedBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FixedBindingNavigatorSaveItem.Name = "FixedBindingNavigatorSaveItem"
        Me.FixedBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FixedBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FixedDataGridView
        '
        Me.FixedDataGridView.AllowUserToAddRows = False
        Me.FixedDataGridView.AutoGenerateColumns = False
        Me.FixedDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FixedDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Preview})
        Me.FixedDataGridView.DataSource = Me.FixedBindingSource
        Me.FixedDataGridView.Location = New System.Drawing.Point(61, 84)
        Me.FixedDataGridView.Name = "FixedDataGridView"
        Me.FixedDataGridView.Size = New System.Drawing.Size(645, 220)
        Me.FixedDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Fixed_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Fixed_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Land_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Land_ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Registered_By"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Registered_By"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Owned_By"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Owned_By"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Preview
        '
        Me.Preview.HeaderText = ""
        Me.Preview.Name = "Preview"
        Me.Preview.Text = "Preview"
        Me.Preview.UseColumnTextForButtonValue = True
        '
        'FillByFIDToolStrip
        '
        Me.FillByFIDToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Fixed_IDToolStripLabel, Me.Fixed_IDToolStripTextBox, Me.FillByFIDToolStripButton})
        Me.FillByFIDToolStrip.Location = New System.Drawing.Point(0, 49)
        Me.FillByFIDToolStrip.Name = "FillByFIDToolStrip"
        Me.FillByFIDToolStrip.Size = New System.Drawing.Size(793, 25)
        Me.FillByFIDToolStrip.TabIndex = 2
        Me.FillByFIDToolStrip.Text = "FillByFIDToolStrip"
        '
        'Fixed_IDToolStripLabel
        '
        Me.Fixed_IDToolStripLabel.Name = "Fixed_IDToolStripLabel"
        Me.Fixed_IDToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.Fixed_IDToolStripLabel.Text = "Enter ID:"
        '
        'Fixed_IDToolStripTextBox
        '
        Me.Fixed_IDToolStripTextBox.Name = "Fixed_IDToolStripTextBox"
        Me.Fixed_IDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.Fixed_IDToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'FillByFIDToolStripButton
        '
        Me.FillByFIDToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByFIDToolStripButton.Name = "FillByFIDToolStripButton"
        Me.FillByFIDToolStripButton.Size = New System.Drawing.Size(46, 22)
        Me.FillByFIDToolStripButton.Text = "Search"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(793, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.ShortcutKeyDisplayString = "Menu"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 316)
        Me.Controls.Add(Me.FillByFIDToolStrip)
        Me.Controls.Add(Me.FixedDataGridView)
        Me.Controls.Add(Me.FixedBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form12"
        Me.Text = "Enter Details"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FixedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FixedBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FixedBindingNavigator.ResumeLayout(False)
        Me.FixedBindingNavigator.PerformLayout()
        CType(Me.FixedDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByFIDToolStrip.ResumeLayout(False)
        Me.FillByFIDToolStrip.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Land_Management_SystemDataSet As Land_Management_SystemDataSet
    Friend WithEvents FixedBindingSource As BindingSource
    Friend WithEvents FixedTableAdapter As Land_Management_SystemDataSetTableAdapters.FixedTableAdapter
    Friend WithEvents TableAdapterManager As Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FixedBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents FixedBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents FixedDataGridView As DataGridView
    Friend WithEvents FillByFIDToolStrip As ToolStrip
    Friend WithEvents Fixed_IDToolStripLabel As ToolStripLabel
    Friend WithEvents Fixed_IDToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByFIDToolStripButton As ToolStripButton
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Preview As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
End Class
