<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.btnGeneralLands = New System.Windows.Forms.Button()
        Me.btnLandSales = New System.Windows.Forms.Button()
        Me.btnRegistration = New System.Windows.Forms.Button()
        Me.btnFixedAssets = New System.Windows.Forms.Button()
        Me.btnAddGeneralLand = New System.Windows.Forms.Button()
        Me.btnAddLandForSale = New System.Windows.Forms.Button()
        Me.btnAddRegistration = New System.Windows.Forms.Button()
        Me.btnAddFixedAsset = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnGeneralLands
        '
        Me.btnGeneralLands.Location = New System.Drawing.Point(12, 12)
        Me.btnGeneralLands.Name = "btnGeneralLands"
        Me.btnGeneralLands.Size = New System.Drawing.Size(150, 30)
        Me.btnGeneralLands.TabIndex = 0
        Me.btnGeneralLands.Text = "General Lands"
        Me.btnGeneralLands.UseVisualStyleBackColor = True
        '
        'btnLandSales
        '
        Me.btnLandSales.Location = New System.Drawing.Point(12, 50)
        Me.btnLandSales.Name = "btnLandSales"
        Me.btnLandSales.Size = New System.Drawing.Size(150, 30)
        Me.btnLandSales.TabIndex = 1
        Me.btnLandSales.Text = "Land Sales"
        Me.btnLandSales.UseVisualStyleBackColor = True
        '
        'btnRegistration
        '
        Me.btnRegistration.Location = New System.Drawing.Point(12, 88)
        Me.btnRegistration.Name = "btnRegistration"
        Me.btnRegistration.Size = New System.Drawing.Size(150, 30)
        Me.btnRegistration.TabIndex = 2
        Me.btnRegistration.Text = "Registration"
        Me.btnRegistration.UseVisualStyleBackColor = True
        '
        'btnFixedAssets
        '
        Me.btnFixedAssets.Location = New System.Drawing.Point(12, 126)
        Me.btnFixedAssets.Name = "btnFixedAssets"
        Me.btnFixedAssets.Size = New System.Drawing.Size(150, 30)
        Me.btnFixedAssets.TabIndex = 3
        Me.btnFixedAssets.Text = "Fixed Assets"
        Me.btnFixedAssets.UseVisualStyleBackColor = True
        '
        'btnAddGeneralLand
        '
        Me.btnAddGeneralLand.Location = New System.Drawing.Point(172, 12)
        Me.btnAddGeneralLand.Name = "btnAddGeneralLand"
        Me.btnAddGeneralLand.Size = New System.Drawing.Size(150, 30)
        Me.btnAddGeneralLand.TabIndex = 4
        Me.btnAddGeneralLand.Text = "Add General Land"
        Me.btnAddGeneralLand.UseVisualStyleBackColor = True
        '
        'btnAddLandForSale
        '
        Me.btnAddLandForSale.Location = New System.Drawing.Point(172, 50)
        Me.btnAddLandForSale.Name = "btnAddLandForSale"
        Me.btnAddLandForSale.Size = New System.Drawing.Size(150, 30)
        Me.btnAddLandForSale.TabIndex = 5
        Me.btnAddLandForSale.Text = "Add Land For Sale"
        Me.btnAddLandForSale.UseVisualStyleBackColor = True
        '
        'btnAddRegistration
        '
        Me.btnAddRegistration.Location = New System.Drawing.Point(172, 88)
        Me.btnAddRegistration.Name = "btnAddRegistration"
        Me.btnAddRegistration.Size = New System.Drawing.Size(150, 30)
        Me.btnAddRegistration.TabIndex = 6
        Me.btnAddRegistration.Text = "Add Registration"
        Me.btnAddRegistration.UseVisualStyleBackColor = True
        '
        'btnAddFixedAsset
        '
        Me.btnAddFixedAsset.Location = New System.Drawing.Point(172, 126)
        Me.btnAddFixedAsset.Name = "btnAddFixedAsset"
        Me.btnAddFixedAsset.Size = New System.Drawing.Size(150, 30)
        Me.btnAddFixedAsset.TabIndex = 7
        Me.btnAddFixedAsset.Text = "Add Fixed Asset"
        Me.btnAddFixedAsset.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 168)
        Me.Controls.Add(Me.btnAddFixedAsset)
        Me.Controls.Add(Me.btnAddRegistration)
        Me.Controls.Add(Me.btnAddLandForSale)
        Me.Controls.Add(Me.btnAddGeneralLand)
        Me.Controls.Add(Me.btnFixedAssets)
        Me.Controls.Add(Me.btnRegistration)
        Me.Controls.Add(Me.btnLandSales)
        Me.Controls.Add(Me.btnGeneralLands)
        Me.Name = "Form3"
        Me.Text = "Menu"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnGeneralLands As Button
    Friend WithEvents btnLandSales As Button
    Friend WithEvents btnRegistration As Button
    Friend WithEvents btnFixedAssets As Button
    Friend WithEvents btnAddGeneralLand As Button
    Friend WithEvents btnAddLandForSale As Button
    Friend WithEvents btnAddRegistration As Button
    Friend WithEvents btnAddFixedAsset As Button
End Class
