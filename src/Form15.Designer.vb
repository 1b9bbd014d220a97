<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Me.Land_Management_SystemDataSet = New EndOfSemProject.Land_Management_SystemDataSet()
        Me.FixedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FixedTableAdapter = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.FixedTableAdapter()
        Me.TableAdapterManager = New EndOfSemProject.Land_Management_SystemDataSetTableAdapters.TableAdapterManager()
        Me.FixedBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Fixed_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Land_IDTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Registered_ByTextBox = New System.Windows.Forms.TextBox()
        Me.Owned_ByTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Fixed_IDLabel = New System.Windows.Forms.Label()
        Land_IDLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Registered_ByLabel = New System.Windows.Forms.Label()
        Owned_ByLabel = New System.Windows.Forms.Label()
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FixedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FixedBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fixed_IDLabel
        '
        Fixed_IDLabel.AutoSize = True
        Fixed_IDLabel.Location = New System.Drawing.Point(84, 80)
        Fixed_IDLabel.Name = "Fixed_IDLabel"
        Fixed_IDLabel.Size = New System.Drawing.Size(49, 13)
        Fixed_IDLabel.TabIndex = 1
        Fixed_IDLabel.Text = "Fixed ID:"
        '
        'Land_IDLabel
        '
        Land_IDLabel.AutoSize = True
        Land_IDLabel.Location = New System.Drawing.Point(84, 106)
        Land_IDLabel.Name = "Land_IDLabel"
        Land_IDLabel.Size = New System.Drawing.Size(48, 13)
        Land_IDLabel.TabIndex = 3
        Land_IDLabel.Text = "Land ID:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(84, 132)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 5
        LocationLabel.Text = "Location:"
        '
        'Registered_ByLabel
        '
        Registered_ByLabel.AutoSize = True
        Registered_ByLabel.Location = New System.Drawing.Point(84, 158)
        Registered_ByLabel.Name = "Registered_ByLabel"
        Registered_ByLabel.Size = New System.Drawing.Size(76, 13)
        Registered_ByLabel.TabIndex = 7
        Registered_ByLabel.Text = "Registered By:"
        '
        'Owned_ByLabel
        '
        Owned_ByLabel.AutoSize = True
        Owned_ByLabel.Location = New System.Drawing.Point(84, 184)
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
        Me.FixedBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.FixedBindingNavigator.MoveFirstItem = Nothing
        Me.FixedBindingNavigator.MoveLastItem = Nothing
        Me.FixedBindingNavigator.MoveNextItem = Nothing
        Me.FixedBindingNavigator.MovePreviousItem = Nothing
        Me.FixedBindingNavigator.Name = "FixedBindingNavigator"
        Me.FixedBindingNavigator.PositionItem = Nothing
        Me.FixedBindingNavigator.Size = New System.Drawing.Size(476, 25)
        Me.FixedBindingNavigator.TabIndex = 0
        Me.FixedBindingNavigator.Text = "BindingNavigator1"
        '
        'Fixed_IDTextBox
        '
        Me.Fixed_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Fixed_ID", True))
        Me.Fixed_IDTextBox.Location = New System.Drawing.Point(166, 77)
        Me.Fixed_IDTextBox.Name = "Fixed_IDTextBox"
        Me.Fixed_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Fixed_IDTextBox.TabIndex = 2
        '
        'Land_IDTextBox
        '
        Me.Land_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Land_ID", True))
        Me.Land_IDTextBox.Location = New System.Drawing.Point(166, 103)
        Me.Land_IDTextBox.Name = "Land_IDTextBox"
        Me.Land_IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Land_IDTextBox.TabIndex = 4
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(166, 129)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LocationTextBox.TabIndex = 6
        '
        'Registered_ByTextBox
        '
        Me.Registered_ByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Registered_By", True))
        Me.Registered_ByTextBox.Location = New System.Drawing.Point(166, 155)
        Me.Registered_ByTextBox.Name = "Registered_ByTextBox"
        Me.Registered_ByTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Registered_ByTextBox.TabIndex = 8
        '
        'Owned_ByTextBox
        '
        Me.Owned_ByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FixedBindingSource, "Owned_By", True))
        Me.Owned_ByTextBox.Location = New System.Drawing.Point(166, 181)
        Me.Owned_ByTextBox.Name = "Owned_ByTextBox"
        Me.Owned_ByTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Owned_ByTextBox.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(374, 226)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.PreviousToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(476, 24)
        Me.MenuStrip1.TabIndex = 12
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
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 261)
        Me.Controls.Add(Me.Button1)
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
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form15"
        Me.Text = "Preview"
        CType(Me.Land_Management_SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FixedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FixedBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Land_Management_SystemDataSet As Land_Management_SystemDataSet
    Friend WithEvents FixedBindingSource As Windows.Forms.BindingSource
    Friend WithEvents FixedTableAdapter As Land_Management_SystemDataSetTableAdapters.FixedTableAdapter
    Friend WithEvents TableAdapterManager As Land_Management_SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FixedBindingNavigator As Windows.Forms.BindingNavigator
    Friend WithEvents Fixed_IDTextBox As Windows.Forms.TextBox
    Friend WithEvents Land_IDTextBox As Windows.Forms.TextBox
    Friend WithEvents LocationTextBox As Windows.Forms.TextBox
    Friend WithEvents Registered_ByTextBox As Windows.Forms.TextBox
    Friend WithEvents Owned_ByTextBox As Windows.Forms.TextBox
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents MenuStrip1 As Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousToolStripMenuItem As Windows.Forms.ToolStripMenuItem
End Class
