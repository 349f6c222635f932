<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qualifications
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
        Me.idbox = New System.Windows.Forms.TextBox
        Me.namebox = New System.Windows.Forms.TextBox
        Me.certbox = New System.Windows.Forms.TextBox
        Me.instbox = New System.Windows.Forms.TextBox
        Me.notebox = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.acqdat = New System.Windows.Forms.DateTimePicker
        Me.expdat = New System.Windows.Forms.DateTimePicker
        Me.DocumentFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsHRDataSet = New MaintainanceScheduler.msHRDataSet
        Me.QualificationTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.qualificationTableAdapter
        Me.DocumentinfoTableAdapter = New MaintainanceScheduler.msHRDataSetTableAdapters.documentinfoTableAdapter
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsHRDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Reference ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Certificate Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Institution"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 273)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Acquisition Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 335)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Expiration Date"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 406)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Notes"
        '
        'idbox
        '
        Me.idbox.Location = New System.Drawing.Point(120, 23)
        Me.idbox.Name = "idbox"
        Me.idbox.Size = New System.Drawing.Size(249, 20)
        Me.idbox.TabIndex = 7
        '
        'namebox
        '
        Me.namebox.Location = New System.Drawing.Point(120, 74)
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(249, 20)
        Me.namebox.TabIndex = 8
        '
        'certbox
        '
        Me.certbox.Location = New System.Drawing.Point(120, 142)
        Me.certbox.Name = "certbox"
        Me.certbox.Size = New System.Drawing.Size(249, 20)
        Me.certbox.TabIndex = 9
        '
        'instbox
        '
        Me.instbox.Location = New System.Drawing.Point(120, 207)
        Me.instbox.Name = "instbox"
        Me.instbox.Size = New System.Drawing.Size(249, 20)
        Me.instbox.TabIndex = 10
        '
        'notebox
        '
        Me.notebox.Location = New System.Drawing.Point(120, 368)
        Me.notebox.Multiline = True
        Me.notebox.Name = "notebox"
        Me.notebox.Size = New System.Drawing.Size(249, 89)
        Me.notebox.TabIndex = 11
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(117, 475)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(123, 13)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Upload Certificate Image"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(120, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(294, 513)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'acqdat
        '
        Me.acqdat.Location = New System.Drawing.Point(120, 265)
        Me.acqdat.Name = "acqdat"
        Me.acqdat.Size = New System.Drawing.Size(249, 20)
        Me.acqdat.TabIndex = 15
        '
        'expdat
        '
        Me.expdat.Location = New System.Drawing.Point(120, 315)
        Me.expdat.Name = "expdat"
        Me.expdat.Size = New System.Drawing.Size(249, 20)
        Me.expdat.TabIndex = 16
        '
        'DocumentFileDialog1
        '
        Me.DocumentFileDialog1.CheckFileExists = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "documentinfo"
        Me.BindingSource1.DataSource = Me.MsHRDataSet
        '
        'MsHRDataSet
        '
        Me.MsHRDataSet.DataSetName = "msHRDataSet"
        Me.MsHRDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QualificationTableAdapter
        '
        Me.QualificationTableAdapter.ClearBeforeFill = True
        '
        'DocumentinfoTableAdapter
        '
        Me.DocumentinfoTableAdapter.ClearBeforeFill = True
        '
        'qualifications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(417, 548)
        Me.Controls.Add(Me.expdat)
        Me.Controls.Add(Me.acqdat)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.notebox)
        Me.Controls.Add(Me.instbox)
        Me.Controls.Add(Me.certbox)
        Me.Controls.Add(Me.namebox)
        Me.Controls.Add(Me.idbox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "qualifications"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "qualifications"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents idbox As System.Windows.Forms.TextBox
    Friend WithEvents namebox As System.Windows.Forms.TextBox
    Friend WithEvents certbox As System.Windows.Forms.TextBox
    Friend WithEvents instbox As System.Windows.Forms.TextBox
    Friend WithEvents notebox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents acqdat As System.Windows.Forms.DateTimePicker
    Friend WithEvents expdat As System.Windows.Forms.DateTimePicker
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MsHRDataSet As MaintainanceScheduler.msHRDataSet
    Friend WithEvents QualificationTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.qualificationTableAdapter
    Friend WithEvents DocumentinfoTableAdapter As MaintainanceScheduler.msHRDataSetTableAdapters.documentinfoTableAdapter
    Friend WithEvents DocumentFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
