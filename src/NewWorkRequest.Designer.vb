<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewWorkRequest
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.worktype4 = New System.Windows.Forms.RadioButton()
        Me.worktype3 = New System.Windows.Forms.RadioButton()
        Me.worktype2 = New System.Windows.Forms.RadioButton()
        Me.worktype1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.detailsbox = New System.Windows.Forms.TextBox()
        Me.refidbox = New System.Windows.Forms.TextBox()
        Me.downtimebox = New System.Windows.Forms.TextBox()
        Me.descriptionbox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.requestdatebox = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.requestby = New System.Windows.Forms.ComboBox()
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet()
        Me.classificationbox = New System.Windows.Forms.ComboBox()
        Me.equipmentbox = New System.Windows.Forms.ComboBox()
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter()
        Me.safetyinstructionbox = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Work Request ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(303, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Estimated Down Time Needed"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Brief Description of Work to Perform"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Work Requested By"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(364, 225)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Request Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(39, 277)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Classification"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(364, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Safety Instructions"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(39, 333)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Equipment"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.worktype4)
        Me.GroupBox1.Controls.Add(Me.worktype3)
        Me.GroupBox1.Controls.Add(Me.worktype2)
        Me.GroupBox1.Controls.Add(Me.worktype1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 369)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(645, 92)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Work Type"
        '
        'worktype4
        '
        Me.worktype4.AutoSize = True
        Me.worktype4.Location = New System.Drawing.Point(463, 41)
        Me.worktype4.Name = "worktype4"
        Me.worktype4.Size = New System.Drawing.Size(126, 17)
        Me.worktype4.TabIndex = 3
        Me.worktype4.TabStop = True
        Me.worktype4.Text = "Standard Work Order"
        Me.worktype4.UseVisualStyleBackColor = True
        '
        'worktype3
        '
        Me.worktype3.AutoSize = True
        Me.worktype3.Location = New System.Drawing.Point(317, 41)
        Me.worktype3.Name = "worktype3"
        Me.worktype3.Size = New System.Drawing.Size(98, 17)
        Me.worktype3.TabIndex = 2
        Me.worktype3.TabStop = True
        Me.worktype3.Text = "Safety Concern"
        Me.worktype3.UseVisualStyleBackColor = True
        '
        'worktype2
        '
        Me.worktype2.AutoSize = True
        Me.worktype2.Location = New System.Drawing.Point(170, 41)
        Me.worktype2.Name = "worktype2"
        Me.worktype2.Size = New System.Drawing.Size(92, 17)
        Me.worktype2.TabIndex = 1
        Me.worktype2.TabStop = True
        Me.worktype2.Text = "Safety Hazard"
        Me.worktype2.UseVisualStyleBackColor = True
        '
        'worktype1
        '
        Me.worktype1.AutoSize = True
        Me.worktype1.Location = New System.Drawing.Point(20, 41)
        Me.worktype1.Name = "worktype1"
        Me.worktype1.Size = New System.Drawing.Size(105, 17)
        Me.worktype1.TabIndex = 0
        Me.worktype1.TabStop = True
        Me.worktype1.Text = "Imminent Danger"
        Me.worktype1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.detailsbox)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 467)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(554, 148)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Work To Be Performed and Why it Should Be Performed"
        '
        'detailsbox
        '
        Me.detailsbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.detailsbox.Location = New System.Drawing.Point(3, 16)
        Me.detailsbox.Multiline = True
        Me.detailsbox.Name = "detailsbox"
        Me.detailsbox.Size = New System.Drawing.Size(548, 129)
        Me.detailsbox.TabIndex = 0
        '
        'refidbox
        '
        Me.refidbox.Location = New System.Drawing.Point(100, 26)
        Me.refidbox.Name = "refidbox"
        Me.refidbox.Size = New System.Drawing.Size(182, 20)
        Me.refidbox.TabIndex = 10
        '
        'downtimebox
        '
        Me.downtimebox.Location = New System.Drawing.Point(470, 29)
        Me.downtimebox.Name = "downtimebox"
        Me.downtimebox.Size = New System.Drawing.Size(182, 20)
        Me.downtimebox.TabIndex = 11
        '
        'descriptionbox
        '
        Me.descriptionbox.Location = New System.Drawing.Point(177, 90)
        Me.descriptionbox.Multiline = True
        Me.descriptionbox.Name = "descriptionbox"
        Me.descriptionbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.descriptionbox.Size = New System.Drawing.Size(475, 86)
        Me.descriptionbox.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(567, 566)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Next >>"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'requestdatebox
        '
        Me.requestdatebox.Location = New System.Drawing.Point(470, 223)
        Me.requestdatebox.Name = "requestdatebox"
        Me.requestdatebox.Size = New System.Drawing.Size(182, 20)
        Me.requestdatebox.TabIndex = 14
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(567, 505)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'requestby
        '
        Me.requestby.DataSource = Me.ContactBindingSource
        Me.requestby.DisplayMember = "name"
        Me.requestby.FormattingEnabled = True
        Me.requestby.Location = New System.Drawing.Point(120, 220)
        Me.requestby.Name = "requestby"
        Me.requestby.Size = New System.Drawing.Size(233, 21)
        Me.requestby.TabIndex = 16
        Me.requestby.ValueMember = "name"
        '
        'ContactBindingSource
        '
        Me.ContactBindingSource.DataMember = "contact"
        Me.ContactBindingSource.DataSource = Me.MsHRDataSet
        '
        'MsHRDataSet
        '
        Me.MsHRDataSet.DataSetName = "msHRDataSet"
        Me.MsHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'classificationbox
        '
        Me.classificationbox.FormattingEnabled = True
        Me.classificationbox.Items.AddRange(New Object() {"Safety Related", "Support Equipment", "Vehicle Repair and Service"})
        Me.classificationbox.Location = New System.Drawing.Point(120, 270)
        Me.classificationbox.Name = "classificationbox"
        Me.classificationbox.Size = New System.Drawing.Size(233, 21)
        Me.classificationbox.TabIndex = 17
        Me.classificationbox.Text = "Production Equipment"
        '
        'equipmentbox
        '
        Me.equipmentbox.FormattingEnabled = True
        Me.equipmentbox.Location = New System.Drawing.Point(120, 326)
        Me.equipmentbox.Name = "equipmentbox"
        Me.equipmentbox.Size = New System.Drawing.Size(233, 21)
        Me.equipmentbox.TabIndex = 19
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'safetyinstructionbox
        '
        Me.safetyinstructionbox.Location = New System.Drawing.Point(470, 275)
        Me.safetyinstructionbox.Multiline = True
        Me.safetyinstructionbox.Name = "safetyinstructionbox"
        Me.safetyinstructionbox.Size = New System.Drawing.Size(182, 72)
        Me.safetyinstructionbox.TabIndex = 20
        '
        'NewWorkRequest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(667, 652)
        Me.Controls.Add(Me.safetyinstructionbox)
        Me.Controls.Add(Me.equipmentbox)
        Me.Controls.Add(Me.classificationbox)
        Me.Controls.Add(Me.requestby)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.requestdatebox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.descriptionbox)
        Me.Controls.Add(Me.downtimebox)
        Me.Controls.Add(Me.refidbox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "NewWorkRequest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewWorkRequest"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents worktype4 As System.Windows.Forms.RadioButton
    Friend WithEvents worktype3 As System.Windows.Forms.RadioButton
    Friend WithEvents worktype2 As System.Windows.Forms.RadioButton
    Friend WithEvents worktype1 As System.Windows.Forms.RadioButton
    Friend WithEvents refidbox As System.Windows.Forms.TextBox
    Friend WithEvents downtimebox As System.Windows.Forms.TextBox
    Friend WithEvents descriptionbox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents requestdatebox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents requestby As System.Windows.Forms.ComboBox
    Friend WithEvents classificationbox As System.Windows.Forms.ComboBox
    Friend WithEvents equipmentbox As System.Windows.Forms.ComboBox
    Friend WithEvents detailsbox As System.Windows.Forms.TextBox
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
    Friend WithEvents safetyinstructionbox As System.Windows.Forms.TextBox
End Class
