<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.For_SaleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.For_SaleTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.For_SaleTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.For_SaleBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Sale_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Registered_byTextBox = New System.Windows.Forms.TextBox()
        Me.Assumed_PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Land_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Sale_IDLabel = New System.Windows.Forms.Label()
        Land_IDLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Registered_byLabel = New System.Windows.Forms.Label()
        Assumed_PriceLabel = New System.Windows.Forms.Label()
        Land_TypeLabel = New System.Windows.Forms.Label()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.For_SaleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.For_SaleBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sale_IDLabel
        '
        Sale_IDLabel.AutoSize = True
        Sale_IDLabel.Location = New System.Drawing.Point(29, 72)
        Sale_IDLabel.Name = "Sale_IDLabel"
        Sale_IDLabel.Size = New System.Drawing.Size(45, 13)
        Sale_IDLabel.TabIndex = 1
        Sale_IDLabel.Text = "Sale ID:"
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(283, 75)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 3
        Land_IDLabel.Text = "Land ID:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(283, 116)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 5
        LocationLabel.Text = "Location:"
        '
        'Registered_byLabel
        '
        Registered_byLabel.AutoSize = True
        Registered_byLabel.Location = New System.Drawing.Point(157, 183)
        Registered_byLabel.Name = "Registered_byLabel"
        Registered_byLabel.Size = New System.Drawing.Size(75, 13)
        Registered_byLabel.TabIndex = 7
        Registered_byLabel.Text = "Registered by:"
        '
        'Assumed_PriceLabel
        '
        Assumed_PriceLabel.AutoSize = True
        Assumed_PriceLabel.Location = New System.Drawing.Point(157, 234)
        Assumed_PriceLabel.Name = "Assumed_PriceLabel"
        Assumed_PriceLabel.Size = New System.Drawing.Size(80, 13)
        Assumed_PriceLabel.TabIndex = 9
        Assumed_PriceLabel.Text = "Assumed Price:"
        '
        'Land_TypeLabel
        '
        Land_TypeLabel.AutoSize = True
        Land_TypeLabel.Location = New System.Drawing.Point(26, 116)
        Land_TypeLabel.Name = "Land_TypeLabel"
        Land_TypeLabel.Size = New System.Drawing.Size(61, 13)
        Land_TypeLabel.TabIndex = 11
        Land_TypeLabel.Text = "Land Type:"
        '
        'Land_Management_SystemDataSet
        '
        Me.Land_Management_SystemDataSet.DataSetName = "Land_Management_SystemDataSet"
        Me.Land_Management_SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'For_SaleBindingSource
        '
        Me.For_SaleBindingSource.DataMember = "For Sale"
        Me.For_SaleBindingSource.DataSource = Me.Land_Management_SystemDataSet
        '
        'For_SaleTableAdapter
        '
        Me.For_SaleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FixedTableAdapter = Nothing
        Me.TableAdapterManager.For_SaleTableAdapter = Me.For_SaleTableAdapter
        Me.TableAdapterManager.General_LandsTableAdapter = Nothing
        Me.TableAdapterManager.RegistrationTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'For_SaleBindingNavigator
        '
        Me.For_SaleBindingNavigator.AddNewItem = Nothing
        Me.For_SaleBindingNavigator.BindingSource = Me.For_SaleBindingSource
        Me.For_SaleBindingNavigator.CountItem = Nothing
        Me.For_SaleBindingNavigator.DeleteItem = Nothing
        Me.For_SaleBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.For_SaleBindingNavigator.MoveFirstItem = Nothing
        Me.For_SaleBindingNavigator.MoveLastItem = Nothing
        Me.For_SaleBindingNavigator.MoveNextItem = Nothing
        Me.For_SaleBindingNavigator.MovePreviousItem = Nothing
        Me.For_SaleBindingNavigator.Name = "For_SaleBindingNavigator"
        Me.For_SaleBindingNavigator.PositionItem = Nothing
        Me.For_SaleBindingNavigator.Size = New System.Drawing.Size(544, 25)
        Me.For_SaleBindingNavigator.TabIndex = 0
        Me.For_SaleBindingNavigator.Text = "BindingNavigator1"
        '
        'Sale_IDTextBox
        '
        Me.Sale_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Sale_ID", True))
        Me.Sale_IDTextBox.Location = New System.Drawing.Point(112, 69)
        Me.Sale_IDTextBox.Name = "Sale_IDTextBox"
        Me.Sale_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sale_IDTextBox.TabIndex = 2
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(369, 72)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Land_IDTextBox.TabIndex = 4
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(369, 113)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LocationTextBox.TabIndex = 6
        '
        'Registered_byTextBox
        '
        Me.Registered_byTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Registered_by", True))
        Me.Registered_byTextBox.Location = New System.Drawing.Point(243, 180)
        Me.Registered_byTextBox.Name = "Registered_byTextBox"
        Me.Registered_byTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Registered_byTextBox.TabIndex = 8
        '
        'Assumed_PriceTextBox
        '
        Me.Assumed_PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Assumed_Price", True))
        Me.Assumed_PriceTextBox.Location = New System.Drawing.Point(243, 231)
        Me.Assumed_PriceTextBox.Name = "Assumed_PriceTextBox"
        Me.Assumed_PriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Assumed_PriceTextBox.TabIndex = 10
        '
        'Land_TypeTextBox
        '
        Me.Land_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.For_SaleBindingSource, "Land_Type", True))
        Me.Land_TypeTextBox.Location = New System.Drawing.Point(112, 113)
        Me.Land_TypeTextBox.Name = "Land_TypeTextBox"
        Me.Land_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Land_TypeTextBox.TabIndex = 12
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.PreviousToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'PreviousToolStripMenuItem
        '
        Me.PreviousToolStripMenuItem.Name = "PreviousToolStripMenuItem"
        Me.PreviousToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.PreviousToolStripMenuItem.Text = "Previous"
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 288)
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
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form10"
        Me.Text = "Preview"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.For_SaleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.For_SaleBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Land_Management_SystemDataSet As Land_Management_SystemDataSet
    Friend WithEvents For_SaleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents For_SaleTableAdapter As Land_Management_SystemDataSetTableAdapters.For_SaleTableAdapter
    Friend WithEvents TableAdapterManager As Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents For_SaleBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents Sale_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Land_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Registered_byTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Assumed_PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Land_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PreviousToolStripMenuItem As ToolStripMenuItem
End Class
