<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.General_LandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.General_LandsTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.General_LandsTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.General_LandsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Land_SizeTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.DistrictTextBox = New System.Windows.Forms.TextBox()
        Me.RegionTextBox = New System.Windows.Forms.TextBox()
        Me.RegisteredCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(51, 77)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 1
        Land_IDLabel.Text = "Land ID:"
        '
        'Land_TypeLabel
        '
        Land_TypeLabel.AutoSize = True
        Land_TypeLabel.Location = New System.Drawing.Point(51, 109)
        Land_TypeLabel.Name = "Land_TypeLabel"
        Land_TypeLabel.Size = New System.Drawing.Size(61, 13)
        Land_TypeLabel.TabIndex = 3
        Land_TypeLabel.Text = "Land Type:"
        '
        'Land_SizeLabel
        '
        Land_SizeLabel.AutoSize = True
        Land_SizeLabel.Location = New System.Drawing.Point(318, 106)
        Land_SizeLabel.Name = "Land_SizeLabel"
        Land_SizeLabel.Size = New System.Drawing.Size(57, 13)
        Land_SizeLabel.TabIndex = 5
        Land_SizeLabel.Text = "Land Size:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(12, 155)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 7
        LocationLabel.Text = "Location:"
        '
        'DistrictLabel
        '
        DistrictLabel.AutoSize = True
        DistrictLabel.Location = New System.Drawing.Point(218, 155)
        DistrictLabel.Name = "DistrictLabel"
        DistrictLabel.Size = New System.Drawing.Size(42, 13)
        DistrictLabel.TabIndex = 9
        DistrictLabel.Text = "District:"
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.Location = New System.Drawing.Point(400, 155)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(44, 13)
        RegionLabel.TabIndex = 11
        RegionLabel.Text = "Region:"
        '
        'RegisteredLabel
        '
        RegisteredLabel.AutoSize = True
        RegisteredLabel.Location = New System.Drawing.Point(81, 207)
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
        Me.General_LandsBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.General_LandsBindingNavigator.MoveFirstItem = Nothing
        Me.General_LandsBindingNavigator.MoveLastItem = Nothing
        Me.General_LandsBindingNavigator.MoveNextItem = Nothing
        Me.General_LandsBindingNavigator.MovePreviousItem = Nothing
        Me.General_LandsBindingNavigator.Name = "General_LandsBindingNavigator"
        Me.General_LandsBindingNavigator.PositionItem = Nothing
        Me.General_LandsBindingNavigator.Size = New System.Drawing.Size(610, 25)
        Me.General_LandsBindingNavigator.TabIndex = 0
        Me.General_LandsBindingNavigator.Text = "BindingNavigator1"
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(118, 74)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Land_IDTextBox.TabIndex = 2
        '
        'Land_TypeTextBox
        '
        Me.Land_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Land_Type", True))
        Me.Land_TypeTextBox.Location = New System.Drawing.Point(118, 106)
        Me.Land_TypeTextBox.Name = "Land_TypeTextBox"
        Me.Land_TypeTextBox.Size = New System.Drawing.Size(134, 20)
        Me.Land_TypeTextBox.TabIndex = 4
        '
        'Land_SizeTextBox
        '
        Me.Land_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Land_Size", True))
        Me.Land_SizeTextBox.Location = New System.Drawing.Point(385, 103)
        Me.Land_SizeTextBox.Name = "Land_SizeTextBox"
        Me.Land_SizeTextBox.Size = New System.Drawing.Size(186, 20)
        Me.Land_SizeTextBox.TabIndex = 6
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(79, 152)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(104, 20)
        Me.LocationTextBox.TabIndex = 8
        '
        'DistrictTextBox
        '
        Me.DistrictTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "District", True))
        Me.DistrictTextBox.Location = New System.Drawing.Point(285, 152)
        Me.DistrictTextBox.Name = "DistrictTextBox"
        Me.DistrictTextBox.Size = New System.Drawing.Size(104, 20)
        Me.DistrictTextBox.TabIndex = 10
        '
        'RegionTextBox
        '
        Me.RegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.General_LandsBindingSource, "Region", True))
        Me.RegionTextBox.Location = New System.Drawing.Point(467, 152)
        Me.RegionTextBox.Name = "RegionTextBox"
        Me.RegionTextBox.Size = New System.Drawing.Size(104, 20)
        Me.RegionTextBox.TabIndex = 12
        '
        'RegisteredCheckBox
        '
        Me.RegisteredCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.General_LandsBindingSource, "Registered", True))
        Me.RegisteredCheckBox.Location = New System.Drawing.Point(148, 202)
        Me.RegisteredCheckBox.Name = "RegisteredCheckBox"
        Me.RegisteredCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.RegisteredCheckBox.TabIndex = 14
        Me.RegisteredCheckBox.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.PreviousToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(610, 24)
        Me.MenuStrip1.TabIndex = 15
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
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 288)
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
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form9"
        Me.Text = "Preview"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.General_LandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.General_LandsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Land_Management_SystemDataSet As Land_Management_SystemDataSet
    Friend WithEvents General_LandsBindingSource As BindingSource
    Friend WithEvents General_LandsTableAdapter As Land_Management_SystemDataSetTableAdapters.General_LandsTableAdapter
    Friend WithEvents TableAdapterManager As Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents General_LandsBindingNavigator As BindingNavigator
    Friend WithEvents Land_IDTextBox As TextBox
    Friend WithEvents Land_TypeTextBox As TextBox
    Friend WithEvents Land_SizeTextBox As TextBox
    Friend WithEvents LocationTextBox As TextBox
    Friend WithEvents DistrictTextBox As TextBox
    Friend WithEvents RegionTextBox As TextBox
    Friend WithEvents RegisteredCheckBox As CheckBox
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PreviousToolStripMenuItem As ToolStripMenuItem
End Class
