<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addContact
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.photobox = New System.Windows.Forms.PictureBox
        Me.idbox = New System.Windows.Forms.TextBox
        Me.namebox = New System.Windows.Forms.TextBox
        Me.addBox = New System.Windows.Forms.TextBox
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.emailbox = New System.Windows.Forms.TextBox
        Me.jobsecBox = New System.Windows.Forms.TextBox
        Me.payratebox = New System.Windows.Forms.TextBox
        Me.nokBox = New System.Windows.Forms.TextBox
        Me.nokRel = New System.Windows.Forms.TextBox
        Me.nokPhone = New System.Windows.Forms.TextBox
        Me.positionBox = New System.Windows.Forms.ComboBox
        Me.msHRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MaritalBox = New System.Windows.Forms.ComboBox
        Me.SexBox = New System.Windows.Forms.ComboBox
        Me.browsebox = New System.Windows.Forms.Button
        Me.cancelbox = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.Statebox = New System.Windows.Forms.TextBox
        Me.PictureFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.Label8 = New System.Windows.Forms.Label
        Me.NotesBox = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.DocumentDialog = New System.Windows.Forms.OpenFileDialog
        Me.hireratebox = New System.Windows.Forms.DateTimePicker
        Me.DocumentinfoTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.documentinfoTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
        CType(Me.photobox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msHRBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Staff ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Position"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Address"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "City"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "State"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 371)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Phone"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(379, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "E-Mail"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 503)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Date Of Birth"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 462)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Sex"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(380, 398)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Hire Date"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(380, 344)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Pay Rate"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(380, 289)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Job Security"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 416)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Marital Status"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 35)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Name"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(17, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Relationship"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(17, 139)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Phone Number"
        '
        'photobox
        '
        Me.photobox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.photobox.Image = My.Resources.Resources.silouhuet
        Me.photobox.InitialImage = My.Resources.Resources.silouhuet
        Me.photobox.Location = New System.Drawing.Point(463, 22)
        Me.photobox.Name = "photobox"
        Me.photobox.Size = New System.Drawing.Size(136, 155)
        Me.photobox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.photobox.TabIndex = 20
        Me.photobox.TabStop = False
        '
        'idbox
        '
        Me.idbox.Location = New System.Drawing.Point(104, 31)
        Me.idbox.Name = "idbox"
        Me.idbox.Size = New System.Drawing.Size(140, 20)
        Me.idbox.TabIndex = 21
        '
        'namebox
        '
        Me.namebox.Location = New System.Drawing.Point(104, 84)
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(218, 20)
        Me.namebox.TabIndex = 22
        '
        'addBox
        '
        Me.addBox.Location = New System.Drawing.Point(104, 183)
        Me.addBox.Multiline = True
        Me.addBox.Name = "addBox"
        Me.addBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.addBox.Size = New System.Drawing.Size(218, 70)
        Me.addBox.TabIndex = 24
        '
        'PhoneBox
        '
        Me.PhoneBox.Location = New System.Drawing.Point(104, 368)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Size = New System.Drawing.Size(218, 20)
        Me.PhoneBox.TabIndex = 27
        '
        'emailbox
        '
        Me.emailbox.Location = New System.Drawing.Point(464, 242)
        Me.emailbox.Name = "emailbox"
        Me.emailbox.Size = New System.Drawing.Size(189, 20)
        Me.emailbox.TabIndex = 29
        '
        'jobsecBox
        '
        Me.jobsecBox.Location = New System.Drawing.Point(463, 286)
        Me.jobsecBox.Name = "jobsecBox"
        Me.jobsecBox.Size = New System.Drawing.Size(190, 20)
        Me.jobsecBox.TabIndex = 30
        '
        'payratebox
        '
        Me.payratebox.Location = New System.Drawing.Point(463, 337)
        Me.payratebox.Name = "payratebox"
        Me.payratebox.Size = New System.Drawing.Size(190, 20)
        Me.payratebox.TabIndex = 37
        '
        'nokBox
        '
        Me.nokBox.Location = New System.Drawing.Point(108, 32)
        Me.nokBox.Name = "nokBox"
        Me.nokBox.Size = New System.Drawing.Size(183, 20)
        Me.nokBox.TabIndex = 38
        '
        'nokRel
        '
        Me.nokRel.Location = New System.Drawing.Point(108, 83)
        Me.nokRel.Name = "nokRel"
        Me.nokRel.Size = New System.Drawing.Size(183, 20)
        Me.nokRel.TabIndex = 39
        '
        'nokPhone
        '
        Me.nokPhone.Location = New System.Drawing.Point(108, 136)
        Me.nokPhone.Name = "nokPhone"
        Me.nokPhone.Size = New System.Drawing.Size(183, 20)
        Me.nokPhone.TabIndex = 40
        '
        'positionBox
        '
        Me.positionBox.DataSource = Me.msHRBindingSource1
        Me.positionBox.DisplayMember = "position"
        Me.positionBox.FormattingEnabled = True
        Me.positionBox.Location = New System.Drawing.Point(104, 143)
        Me.positionBox.Name = "positionBox"
        Me.positionBox.Size = New System.Drawing.Size(218, 21)
        Me.positionBox.TabIndex = 41
        Me.positionBox.ValueMember = "position"
        '
        'msHRBindingSource1
        '
        Me.msHRBindingSource1.DataMember = "contact"
        Me.msHRBindingSource1.DataSource = Me.MsHRDataSet
        '
        'MsHRDataSet
        '
        Me.MsHRDataSet.DataSetName = "msHRDataSet"
        Me.MsHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(104, 499)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(191, 20)
        Me.DateTimePicker1.TabIndex = 44
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nokPhone)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.nokRel)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.nokBox)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Location = New System.Drawing.Point(362, 447)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(311, 184)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Next of Kin"
        '
        'MaritalBox
        '
        Me.MaritalBox.FormattingEnabled = True
        Me.MaritalBox.Items.AddRange(New Object() {"Single", "Married"})
        Me.MaritalBox.Location = New System.Drawing.Point(102, 413)
        Me.MaritalBox.Name = "MaritalBox"
        Me.MaritalBox.Size = New System.Drawing.Size(113, 21)
        Me.MaritalBox.TabIndex = 46
        Me.MaritalBox.Text = "Single"
        '
        'SexBox
        '
        Me.SexBox.FormattingEnabled = True
        Me.SexBox.Items.AddRange(New Object() {"Male", "Female"})
        Me.SexBox.Location = New System.Drawing.Point(103, 459)
        Me.SexBox.Name = "SexBox"
        Me.SexBox.Size = New System.Drawing.Size(112, 21)
        Me.SexBox.TabIndex = 47
        Me.SexBox.Text = "Male"
        '
        'browsebox
        '
        Me.browsebox.AutoSize = True
        Me.browsebox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.browsebox.Location = New System.Drawing.Point(463, 183)
        Me.browsebox.Name = "browsebox"
        Me.browsebox.Size = New System.Drawing.Size(52, 23)
        Me.browsebox.TabIndex = 48
        Me.browsebox.Text = "Browse"
        Me.browsebox.UseVisualStyleBackColor = True
        '
        'cancelbox
        '
        Me.cancelbox.AutoSize = True
        Me.cancelbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cancelbox.Location = New System.Drawing.Point(549, 183)
        Me.cancelbox.Name = "cancelbox"
        Me.cancelbox.Size = New System.Drawing.Size(50, 23)
        Me.cancelbox.TabIndex = 49
        Me.cancelbox.Text = "Cancel"
        Me.cancelbox.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(467, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Upload Picture"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(463, 645)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Next"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(578, 645)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "Reset"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(104, 309)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(218, 20)
        Me.CityBox.TabIndex = 53
        '
        'Statebox
        '
        Me.Statebox.Location = New System.Drawing.Point(103, 269)
        Me.Statebox.Name = "Statebox"
        Me.Statebox.Size = New System.Drawing.Size(218, 20)
        Me.Statebox.TabIndex = 54
        '
        'PictureFileDialog
        '
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 569)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Notes"
        '
        'NotesBox
        '
        Me.NotesBox.Location = New System.Drawing.Point(102, 525)
        Me.NotesBox.Multiline = True
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NotesBox.Size = New System.Drawing.Size(218, 106)
        Me.NotesBox.TabIndex = 28
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.Location = New System.Drawing.Point(99, 652)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(177, 16)
        Me.LinkLabel1.TabIndex = 55
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Submit Other Documents"
        '
        'DocumentDialog
        '
        Me.DocumentDialog.FileName = "OpenFileDialog1"
        '
        'hireratebox
        '
        Me.hireratebox.Location = New System.Drawing.Point(463, 398)
        Me.hireratebox.Name = "hireratebox"
        Me.hireratebox.Size = New System.Drawing.Size(190, 20)
        Me.hireratebox.TabIndex = 56
        '
        'DocumentinfoTableAdapter
        '
        Me.DocumentinfoTableAdapter.ClearBeforeFill = True
        '
        'ContactTableAdapter
        '
        Me.ContactTableAdapter.ClearBeforeFill = True
        '
        'addContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(713, 694)
        Me.Controls.Add(Me.hireratebox)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Statebox)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cancelbox)
        Me.Controls.Add(Me.browsebox)
        Me.Controls.Add(Me.SexBox)
        Me.Controls.Add(Me.MaritalBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.positionBox)
        Me.Controls.Add(Me.payratebox)
        Me.Controls.Add(Me.jobsecBox)
        Me.Controls.Add(Me.emailbox)
        Me.Controls.Add(Me.NotesBox)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.addBox)
        Me.Controls.Add(Me.namebox)
        Me.Controls.Add(Me.idbox)
        Me.Controls.Add(Me.photobox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "addContact"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Contact"
        CType(Me.photobox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msHRBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents photobox As System.Windows.Forms.PictureBox
    Friend WithEvents idbox As System.Windows.Forms.TextBox
    Friend WithEvents namebox As System.Windows.Forms.TextBox
    Friend WithEvents addBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents emailbox As System.Windows.Forms.TextBox
    Friend WithEvents jobsecBox As System.Windows.Forms.TextBox
    Friend WithEvents payratebox As System.Windows.Forms.TextBox
    Friend WithEvents nokBox As System.Windows.Forms.TextBox
    Friend WithEvents nokRel As System.Windows.Forms.TextBox
    Friend WithEvents nokPhone As System.Windows.Forms.TextBox
    Friend WithEvents positionBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MaritalBox As System.Windows.Forms.ComboBox
    Friend WithEvents SexBox As System.Windows.Forms.ComboBox
    Friend WithEvents browsebox As System.Windows.Forms.Button
    Friend WithEvents cancelbox As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents Statebox As System.Windows.Forms.TextBox
    Friend WithEvents PictureFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DocumentDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents hireratebox As System.Windows.Forms.DateTimePicker
    Friend WithEvents msHRBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents DocumentinfoTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.documentinfoTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ContactTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.contactTableAdapter
End Class
