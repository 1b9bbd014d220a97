<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.General_LandsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.General_LandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.General_LandsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Preview = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByGIDToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Land_IDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Land_IDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByGIDToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.General_LandsTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.General_LandsTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.General_LandsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.General_LandsBindingNavigator.SuspendLayout()
        CType(Me.General_LandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.General_LandsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.FillByGIDToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'General_LandsBindingNavigator
        '
        Me.General_LandsBindingNavigator.AddNewItem = Nothing
        Me.General_LandsBindingNavigator.BindingSource = Me.General_LandsBindingSource
        Me.General_LandsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.General_LandsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.General_LandsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorDeleteItem})
        Me.General_LandsBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.General_LandsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.General_LandsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.General_LandsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.General_LandsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.General_LandsBindingNavigator.Name = "General_LandsBindingNavigator"
        Me.General_LandsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.General_LandsBindingNavigator.Size = New System.Drawing.Size(979, 25)
        Me.General_LandsBindingNavigator.TabIndex = 0
        Me.General_LandsBindingNavigator.Text = "BindingNavigator1"
        '
        'General_LandsBindingSource
        '
        Me.General_LandsBindingSource.DataMember = "General Lands"
        Me.General_LandsBindingSource.DataSource = Me.Land_Management_SystemDataSet
        '
        'Land_Management_SystemDataSet
        '
        Me.Land_Management_SystemDataSet.DataSetName = "Land_Management_SystemDataSet"
        Me.Land_Management_SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'General_LandsDataGridView
        '
        Me.General_LandsDataGridView.AllowUserToAddRows = False
        Me.General_LandsDataGridView.AutoGenerateColumns = False
        Me.General_LandsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.General_LandsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1, Me.Preview})
        Me.General_LandsDataGridView.DataSource = Me.General_LandsBindingSource
        Me.General_LandsDataGridView.Location = New System.Drawing.Point(27, 77)
        Me.General_LandsDataGridView.Name = "General_LandsDataGridView"
        Me.General_LandsDataGridView.Size = New System.Drawing.Size(844, 288)
        Me.General_LandsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Land_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Land_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Land_Type"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Land_Type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Land_Size"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Land_Size"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "District"
        Me.DataGridViewTextBoxColumn5.HeaderText = "District"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Region"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Region"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Registered"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Registered"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'Preview
        '
        Me.Preview.HeaderText = ""
        Me.Preview.Name = "Preview"
        Me.Preview.Text = "Preview"
        Me.Preview.UseColumnTextForButtonValue = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(979, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'FillByGIDToolStrip
        '
        Me.FillByGIDToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Land_IDToolStripLabel, Me.Land_IDToolStripTextBox, Me.FillByGIDToolStripButton})
        Me.FillByGIDToolStrip.Location = New System.Drawing.Point(0, 49)
        Me.FillByGIDToolStrip.Name = "FillByGIDToolStrip"
        Me.FillByGIDToolStrip.Size = New System.Drawing.Size(979, 25)
        Me.FillByGIDToolStrip.TabIndex = 5
        Me.FillByGIDToolStrip.Text = "FillByGIDToolStrip"
        '
        'Land_IDToolStripLabel
        '
        Me.Land_IDToolStripLabel.Name = "Land_IDToolStripLabel"
        Me.Land_IDToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.Land_IDToolStripLabel.Text = "Enter ID:"
        '
        'Land_IDToolStripTextBox
        '
        Me.Land_IDToolStripTextBox.Name = "Land_IDToolStripTextBox"
        Me.Land_IDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.Land_IDToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'FillByGIDToolStripButton
        '
        Me.FillByGIDToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByGIDToolStripButton.Name = "FillByGIDToolStripButton"
        Me.FillByGIDToolStripButton.Size = New System.Drawing.Size(46, 22)
        Me.FillByGIDToolStripButton.Text = "Search"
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
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 445)
        Me.Controls.Add(Me.FillByGIDToolStrip)
        Me.Controls.Add(Me.General_LandsDataGridView)
        Me.Controls.Add(Me.General_LandsBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form4"
        Me.Text = "General Land Assets"
        CType(Me.General_LandsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General_LandsBindingNavigator.ResumeLayout(False)
        Me.General_LandsBindingNavigator.PerformLayout()
        CType(Me.General_LandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.General_LandsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FillByGIDToolStrip.ResumeLayout(False)
        Me.FillByGIDToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Land_Management_SystemDataSet As EndOfSemProject.Land_Management_SystemDataSet
    Friend WithEvents General_LandsBindingSource As BindingSource
    Friend WithEvents General_LandsTableAdapter As EndOfSemProject.Land_Management_SystemDataSetTableAdapters.General_LandsTableAdapter
    Friend WithEvents TableAdapterManager As EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents General_LandsBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents General_LandsDataGridView As DataGridView
    Friend WithEvents Preview As DataGridViewButtonColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FillByGIDToolStrip As ToolStrip
    Friend WithEvents Land_IDToolStripLabel As ToolStripLabel
    Friend WithEvents Land_IDToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByGIDToolStripButton As ToolStripButton
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
End Class
