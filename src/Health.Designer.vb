<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Health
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.personalhealthissues = New System.Windows.Forms.TextBox()
        Me.personalhealthstatus = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.familyhealthissues = New System.Windows.Forms.TextBox()
        Me.familyhealthstatus = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.imunitystatus = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.urinetest = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.abdomentbox = New System.Windows.Forms.TextBox()
        Me.respiratorybox = New System.Windows.Forms.TextBox()
        Me.bloodpressure = New System.Windows.Forms.TextBox()
        Me.circulatorybox = New System.Windows.Forms.TextBox()
        Me.skinbox = New System.Windows.Forms.TextBox()
        Me.lynphaticgglandsbox = New System.Windows.Forms.TextBox()
        Me.thethbox = New System.Windows.Forms.TextBox()
        Me.pharynxbox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.sight = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.hearing = New System.Windows.Forms.TextBox()
        Me.refidbox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HealthBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet()
        Me.HealthRecordTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.healthRecordTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.HealthBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Staff ID"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.personalhealthissues)
        Me.GroupBox1.Controls.Add(Me.personalhealthstatus)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(289, 151)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Health Status"
        '
        'personalhealthissues
        '
        Me.personalhealthissues.Location = New System.Drawing.Point(15, 75)
        Me.personalhealthissues.Multiline = True
        Me.personalhealthissues.Name = "personalhealthissues"
        Me.personalhealthissues.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.personalhealthissues.Size = New System.Drawing.Size(263, 70)
        Me.personalhealthissues.TabIndex = 6
        '
        'personalhealthstatus
        '
        Me.personalhealthstatus.FormattingEnabled = True
        Me.personalhealthstatus.Items.AddRange(New Object() {"Yes", "No"})
        Me.personalhealthstatus.Location = New System.Drawing.Point(157, 23)
        Me.personalhealthstatus.Name = "personalhealthstatus"
        Me.personalhealthstatus.Size = New System.Drawing.Size(121, 21)
        Me.personalhealthstatus.TabIndex = 5
        Me.personalhealthstatus.Text = "Yes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Please Specify What Health Issues You Have"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Will you say you are healthy"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.familyhealthissues)
        Me.GroupBox2.Controls.Add(Me.familyhealthstatus)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 229)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(289, 168)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Family Health Status"
        '
        'familyhealthissues
        '
        Me.familyhealthissues.Location = New System.Drawing.Point(9, 82)
        Me.familyhealthissues.Multiline = True
        Me.familyhealthissues.Name = "familyhealthissues"
        Me.familyhealthissues.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.familyhealthissues.Size = New System.Drawing.Size(263, 80)
        Me.familyhealthissues.TabIndex = 7
        '
        'familyhealthstatus
        '
        Me.familyhealthstatus.FormattingEnabled = True
        Me.familyhealthstatus.Items.AddRange(New Object() {"Yes", "No"})
        Me.familyhealthstatus.Location = New System.Drawing.Point(15, 32)
        Me.familyhealthstatus.Name = "familyhealthstatus"
        Me.familyhealthstatus.Size = New System.Drawing.Size(121, 21)
        Me.familyhealthstatus.TabIndex = 6
        Me.familyhealthstatus.Text = "Yes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(275, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Please Specify The Health Issue Rampant in Your Family"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(214, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Can You Say Your Family Is a Healthy One?"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(186, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Are You Currently Immunized Against?"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.imunitystatus)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 411)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(289, 135)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Current Immunity Status"
        '
        'imunitystatus
        '
        Me.imunitystatus.Location = New System.Drawing.Point(9, 45)
        Me.imunitystatus.Multiline = True
        Me.imunitystatus.Name = "imunitystatus"
        Me.imunitystatus.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.imunitystatus.Size = New System.Drawing.Size(263, 80)
        Me.imunitystatus.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.urinetest)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.abdomentbox)
        Me.GroupBox4.Controls.Add(Me.respiratorybox)
        Me.GroupBox4.Controls.Add(Me.bloodpressure)
        Me.GroupBox4.Controls.Add(Me.circulatorybox)
        Me.GroupBox4.Controls.Add(Me.skinbox)
        Me.GroupBox4.Controls.Add(Me.lynphaticgglandsbox)
        Me.GroupBox4.Controls.Add(Me.thethbox)
        Me.GroupBox4.Controls.Add(Me.pharynxbox)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Location = New System.Drawing.Point(336, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(449, 528)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Doctor's Notes"
        '
        'urinetest
        '
        Me.urinetest.Location = New System.Drawing.Point(117, 498)
        Me.urinetest.Name = "urinetest"
        Me.urinetest.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.urinetest.Size = New System.Drawing.Size(320, 20)
        Me.urinetest.TabIndex = 26
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 501)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Urine Test"
        '
        'abdomentbox
        '
        Me.abdomentbox.Location = New System.Drawing.Point(117, 464)
        Me.abdomentbox.Name = "abdomentbox"
        Me.abdomentbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.abdomentbox.Size = New System.Drawing.Size(320, 20)
        Me.abdomentbox.TabIndex = 24
        Me.abdomentbox.Text = "e.g Results from liver, spleen, hernia test"
        '
        'respiratorybox
        '
        Me.respiratorybox.Location = New System.Drawing.Point(117, 435)
        Me.respiratorybox.Name = "respiratorybox"
        Me.respiratorybox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.respiratorybox.Size = New System.Drawing.Size(320, 20)
        Me.respiratorybox.TabIndex = 23
        '
        'bloodpressure
        '
        Me.bloodpressure.Location = New System.Drawing.Point(117, 404)
        Me.bloodpressure.Name = "bloodpressure"
        Me.bloodpressure.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.bloodpressure.Size = New System.Drawing.Size(320, 20)
        Me.bloodpressure.TabIndex = 22
        '
        'circulatorybox
        '
        Me.circulatorybox.Location = New System.Drawing.Point(117, 378)
        Me.circulatorybox.Name = "circulatorybox"
        Me.circulatorybox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.circulatorybox.Size = New System.Drawing.Size(320, 20)
        Me.circulatorybox.TabIndex = 21
        '
        'skinbox
        '
        Me.skinbox.Location = New System.Drawing.Point(117, 352)
        Me.skinbox.Name = "skinbox"
        Me.skinbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.skinbox.Size = New System.Drawing.Size(320, 20)
        Me.skinbox.TabIndex = 20
        '
        'lynphaticgglandsbox
        '
        Me.lynphaticgglandsbox.Location = New System.Drawing.Point(117, 326)
        Me.lynphaticgglandsbox.Name = "lynphaticgglandsbox"
        Me.lynphaticgglandsbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.lynphaticgglandsbox.Size = New System.Drawing.Size(320, 20)
        Me.lynphaticgglandsbox.TabIndex = 19
        '
        'thethbox
        '
        Me.thethbox.Location = New System.Drawing.Point(117, 300)
        Me.thethbox.Name = "thethbox"
        Me.thethbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.thethbox.Size = New System.Drawing.Size(320, 20)
        Me.thethbox.TabIndex = 18
        '
        'pharynxbox
        '
        Me.pharynxbox.Location = New System.Drawing.Point(117, 274)
        Me.pharynxbox.Name = "pharynxbox"
        Me.pharynxbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.pharynxbox.Size = New System.Drawing.Size(320, 20)
        Me.pharynxbox.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(14, 467)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Abdonimal Exam"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(14, 438)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Respiratory System"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(14, 407)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Blood Pressure"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(14, 381)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Circulatory System"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 355)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Skin"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 329)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Lynphatic Glands"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 303)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Teeth"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 279)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Pharynx"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.sight)
        Me.GroupBox6.Location = New System.Drawing.Point(17, 150)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(357, 116)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sight"
        '
        'sight
        '
        Me.sight.Location = New System.Drawing.Point(10, 19)
        Me.sight.Multiline = True
        Me.sight.Name = "sight"
        Me.sight.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.sight.Size = New System.Drawing.Size(335, 91)
        Me.sight.TabIndex = 9
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.hearing)
        Me.GroupBox5.Location = New System.Drawing.Point(17, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(357, 125)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Hearing"
        '
        'hearing
        '
        Me.hearing.Location = New System.Drawing.Point(10, 19)
        Me.hearing.Multiline = True
        Me.hearing.Name = "hearing"
        Me.hearing.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.hearing.Size = New System.Drawing.Size(335, 100)
        Me.hearing.TabIndex = 7
        '
        'refidbox
        '
        Me.refidbox.Location = New System.Drawing.Point(64, 15)
        Me.refidbox.Name = "refidbox"
        Me.refidbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.refidbox.Size = New System.Drawing.Size(243, 20)
        Me.refidbox.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(552, 568)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(693, 568)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'HealthBindingSource1
        '
        Me.HealthBindingSource1.DataMember = "healthRecord"
        Me.HealthBindingSource1.DataSource = Me.MsHRDataSet
        '
        'MsHRDataSet
        '
        Me.MsHRDataSet.DataSetName = "msHRDataSet"
        Me.MsHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HealthRecordTableAdapter
        '
        Me.HealthRecordTableAdapter.ClearBeforeFill = True
        '
        'Health
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(806, 603)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.refidbox)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Health"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Health"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.HealthBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents personalhealthstatus As System.Windows.Forms.ComboBox
    Friend WithEvents personalhealthissues As System.Windows.Forms.TextBox
    Friend WithEvents familyhealthissues As System.Windows.Forms.TextBox
    Friend WithEvents familyhealthstatus As System.Windows.Forms.ComboBox
    Friend WithEvents imunitystatus As System.Windows.Forms.TextBox
    Friend WithEvents sight As System.Windows.Forms.TextBox
    Friend WithEvents hearing As System.Windows.Forms.TextBox
    Friend WithEvents abdomentbox As System.Windows.Forms.TextBox
    Friend WithEvents respiratorybox As System.Windows.Forms.TextBox
    Friend WithEvents bloodpressure As System.Windows.Forms.TextBox
    Friend WithEvents circulatorybox As System.Windows.Forms.TextBox
    Friend WithEvents skinbox As System.Windows.Forms.TextBox
    Friend WithEvents lynphaticgglandsbox As System.Windows.Forms.TextBox
    Friend WithEvents thethbox As System.Windows.Forms.TextBox
    Friend WithEvents pharynxbox As System.Windows.Forms.TextBox
    Friend WithEvents refidbox As System.Windows.Forms.TextBox
    Friend WithEvents urinetest As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents HealthBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents HealthRecordTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.healthRecordTableAdapter
End Class
