<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddNewPart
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.refidbox = New System.Windows.Forms.TextBox()
        Me.descriptionbox = New System.Windows.Forms.TextBox()
        Me.manufacturerbox = New System.Windows.Forms.ComboBox()
        Me.PartsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartsDataSet = New MaintainanceScheduler.partsDataSet()
        Me.partnumberbox = New System.Windows.Forms.TextBox()
        Me.primaryvendorbox = New System.Windows.Forms.ComboBox()
        Me.PartsTableAdapter = New MaintainanceScheduler.partsDataSetTableAdapters.partsTableAdapter()
        Me.storagebox = New System.Windows.Forms.ComboBox()
        Me.classificationbox = New System.Windows.Forms.ComboBox()
        Me.equipmentbox = New System.Windows.Forms.ComboBox()
        Me.specsbox = New System.Windows.Forms.TextBox()
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.qtyinstocklabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.unittypebox = New System.Windows.Forms.ComboBox()
        Me.qtyinstockbox = New System.Windows.Forms.TextBox()
        Me.minimumlevelbox = New System.Windows.Forms.TextBox()
        Me.maximumlevelbox = New System.Windows.Forms.TextBox()
        Me.reorderqtybox = New System.Windows.Forms.TextBox()
        Me.unitpricebox = New System.Windows.Forms.TextBox()
        CType(Me.PartsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Part ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Manufacturer"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Part Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 273)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Primary Vendor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 332)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Storage Location"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 449)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Equipment"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(367, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Specifications"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 388)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Classification"
        '
        'refidbox
        '
        Me.refidbox.Location = New System.Drawing.Point(116, 12)
        Me.refidbox.Name = "refidbox"
        Me.refidbox.Size = New System.Drawing.Size(219, 20)
        Me.refidbox.TabIndex = 12
        '
        'descriptionbox
        '
        Me.descriptionbox.Location = New System.Drawing.Point(116, 57)
        Me.descriptionbox.Multiline = True
        Me.descriptionbox.Name = "descriptionbox"
        Me.descriptionbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.descriptionbox.Size = New System.Drawing.Size(219, 89)
        Me.descriptionbox.TabIndex = 13
        '
        'manufacturerbox
        '
        Me.manufacturerbox.DataSource = Me.PartsBindingSource
        Me.manufacturerbox.DisplayMember = "manufacturer"
        Me.manufacturerbox.FormattingEnabled = True
        Me.manufacturerbox.Location = New System.Drawing.Point(116, 172)
        Me.manufacturerbox.Name = "manufacturerbox"
        Me.manufacturerbox.Size = New System.Drawing.Size(219, 21)
        Me.manufacturerbox.TabIndex = 14
        Me.manufacturerbox.ValueMember = "manufacturer"
        '
        'PartsBindingSource
        '
        Me.PartsBindingSource.DataMember = "parts"
        Me.PartsBindingSource.DataSource = Me.PartsDataSet
        '
        'PartsDataSet
        '
        Me.PartsDataSet.DataSetName = "partsDataSet"
        Me.PartsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'partnumberbox
        '
        Me.partnumberbox.Location = New System.Drawing.Point(116, 212)
        Me.partnumberbox.Name = "partnumberbox"
        Me.partnumberbox.Size = New System.Drawing.Size(219, 20)
        Me.partnumberbox.TabIndex = 15
        '
        'primaryvendorbox
        '
        Me.primaryvendorbox.DataSource = New System.Windows.Forms.BindingSource(Me.PartsDataSet, "parts")
        Me.primaryvendorbox.DisplayMember = "primaryvendor"
        Me.primaryvendorbox.FormattingEnabled = True
        Me.primaryvendorbox.Location = New System.Drawing.Point(116, 270)
        Me.primaryvendorbox.Name = "primaryvendorbox"
        Me.primaryvendorbox.Size = New System.Drawing.Size(219, 21)
        Me.primaryvendorbox.TabIndex = 16
        Me.primaryvendorbox.ValueMember = "primaryvendor"
        '
        'PartsTableAdapter
        '
        Me.PartsTableAdapter.ClearBeforeFill = True
        '
        'storagebox
        '
        Me.storagebox.DataSource = New System.Windows.Forms.BindingSource(Me.PartsDataSet, "parts")
        Me.storagebox.DisplayMember = "storagelocation"
        Me.storagebox.FormattingEnabled = True
        Me.storagebox.Location = New System.Drawing.Point(116, 329)
        Me.storagebox.Name = "storagebox"
        Me.storagebox.Size = New System.Drawing.Size(219, 21)
        Me.storagebox.TabIndex = 17
        Me.storagebox.ValueMember = "storagelocation"
        '
        'classificationbox
        '
        Me.classificationbox.DataSource = New System.Windows.Forms.BindingSource(Me.PartsDataSet, "parts")
        Me.classificationbox.DisplayMember = "classification"
        Me.classificationbox.FormattingEnabled = True
        Me.classificationbox.Location = New System.Drawing.Point(116, 385)
        Me.classificationbox.Name = "classificationbox"
        Me.classificationbox.Size = New System.Drawing.Size(219, 21)
        Me.classificationbox.TabIndex = 18
        Me.classificationbox.ValueMember = "classification"
        '
        'equipmentbox
        '
        Me.equipmentbox.FormattingEnabled = True
        Me.equipmentbox.Location = New System.Drawing.Point(116, 446)
        Me.equipmentbox.Name = "equipmentbox"
        Me.equipmentbox.Size = New System.Drawing.Size(219, 21)
        Me.equipmentbox.TabIndex = 19
        '
        'specsbox
        '
        Me.specsbox.Location = New System.Drawing.Point(446, 12)
        Me.specsbox.Multiline = True
        Me.specsbox.Name = "specsbox"
        Me.specsbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.specsbox.Size = New System.Drawing.Size(286, 166)
        Me.specsbox.TabIndex = 20
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SubmitButton.Location = New System.Drawing.Point(539, 504)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Size = New System.Drawing.Size(75, 23)
        Me.SubmitButton.TabIndex = 21
        Me.SubmitButton.Text = "Submit"
        Me.SubmitButton.UseVisualStyleBackColor = False
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ResetButton.Location = New System.Drawing.Point(657, 504)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(75, 23)
        Me.ResetButton.TabIndex = 22
        Me.ResetButton.Text = "Reset"
        Me.ResetButton.UseVisualStyleBackColor = False
        '
        'qtyinstocklabel
        '
        Me.qtyinstocklabel.AutoSize = True
        Me.qtyinstocklabel.Location = New System.Drawing.Point(364, 219)
        Me.qtyinstocklabel.Name = "qtyinstocklabel"
        Me.qtyinstocklabel.Size = New System.Drawing.Size(88, 13)
        Me.qtyinstocklabel.TabIndex = 23
        Me.qtyinstocklabel.Text = "Quantity in Stock"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(364, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Minimum Level"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(364, 329)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Maximum Level"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(364, 376)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Reorder Qty"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(364, 418)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Unit Type"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(364, 454)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Unit Price"
        '
        'unittypebox
        '
        Me.unittypebox.FormattingEnabled = True
        Me.unittypebox.Location = New System.Drawing.Point(458, 415)
        Me.unittypebox.Name = "unittypebox"
        Me.unittypebox.Size = New System.Drawing.Size(274, 21)
        Me.unittypebox.TabIndex = 29
        '
        'qtyinstockbox
        '
        Me.qtyinstockbox.Location = New System.Drawing.Point(458, 216)
        Me.qtyinstockbox.Name = "qtyinstockbox"
        Me.qtyinstockbox.Size = New System.Drawing.Size(274, 20)
        Me.qtyinstockbox.TabIndex = 30
        '
        'minimumlevelbox
        '
        Me.minimumlevelbox.Location = New System.Drawing.Point(458, 267)
        Me.minimumlevelbox.Name = "minimumlevelbox"
        Me.minimumlevelbox.Size = New System.Drawing.Size(274, 20)
        Me.minimumlevelbox.TabIndex = 31
        '
        'maximumlevelbox
        '
        Me.maximumlevelbox.Location = New System.Drawing.Point(458, 326)
        Me.maximumlevelbox.Name = "maximumlevelbox"
        Me.maximumlevelbox.Size = New System.Drawing.Size(274, 20)
        Me.maximumlevelbox.TabIndex = 32
        '
        'reorderqtybox
        '
        Me.reorderqtybox.Location = New System.Drawing.Point(458, 373)
        Me.reorderqtybox.Name = "reorderqtybox"
        Me.reorderqtybox.Size = New System.Drawing.Size(274, 20)
        Me.reorderqtybox.TabIndex = 33
        '
        'unitpricebox
        '
        Me.unitpricebox.Location = New System.Drawing.Point(458, 451)
        Me.unitpricebox.Name = "unitpricebox"
        Me.unitpricebox.Size = New System.Drawing.Size(274, 20)
        Me.unitpricebox.TabIndex = 34
        '
        'AddNewPart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(744, 539)
        Me.Controls.Add(Me.unitpricebox)
        Me.Controls.Add(Me.reorderqtybox)
        Me.Controls.Add(Me.maximumlevelbox)
        Me.Controls.Add(Me.minimumlevelbox)
        Me.Controls.Add(Me.qtyinstockbox)
        Me.Controls.Add(Me.unittypebox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.qtyinstocklabel)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.specsbox)
        Me.Controls.Add(Me.equipmentbox)
        Me.Controls.Add(Me.classificationbox)
        Me.Controls.Add(Me.storagebox)
        Me.Controls.Add(Me.primaryvendorbox)
        Me.Controls.Add(Me.partnumberbox)
        Me.Controls.Add(Me.manufacturerbox)
        Me.Controls.Add(Me.descriptionbox)
        Me.Controls.Add(Me.refidbox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "AddNewPart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddNewPart"
        CType(Me.PartsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents refidbox As System.Windows.Forms.TextBox
    Friend WithEvents descriptionbox As System.Windows.Forms.TextBox
    Friend WithEvents manufacturerbox As System.Windows.Forms.ComboBox
    Friend WithEvents partnumberbox As System.Windows.Forms.TextBox
    Friend WithEvents primaryvendorbox As System.Windows.Forms.ComboBox
    Friend WithEvents PartsDataSet As MaintainanceScheduler.partsDataSet
    Friend WithEvents PartsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartsTableAdapter As MaintainanceScheduler.partsDataSetTableAdapters.partsTableAdapter
    Friend WithEvents storagebox As System.Windows.Forms.ComboBox
    Friend WithEvents classificationbox As System.Windows.Forms.ComboBox
    Friend WithEvents equipmentbox As System.Windows.Forms.ComboBox
    Friend WithEvents specsbox As System.Windows.Forms.TextBox
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents qtyinstocklabel As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents unittypebox As System.Windows.Forms.ComboBox
    Friend WithEvents qtyinstockbox As System.Windows.Forms.TextBox
    Friend WithEvents minimumlevelbox As System.Windows.Forms.TextBox
    Friend WithEvents maximumlevelbox As System.Windows.Forms.TextBox
    Friend WithEvents reorderqtybox As System.Windows.Forms.TextBox
    Friend WithEvents unitpricebox As System.Windows.Forms.TextBox
End Class
