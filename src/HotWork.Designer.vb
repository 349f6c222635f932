<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotWork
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
        Me.permitidbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dateissuedbox = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.buildingbox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.floordeptbox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.worktodobox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.startdate = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.expirationbox = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.requestbox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.titlebox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.safetyofficerbox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MsPermitDbDataSet = New MaintainanceScheduler.msPermitDbDataSet()
        Me.HotpermitTableAdapter = New MaintainanceScheduler.msPermitDbDataSetTableAdapters.hotpermitTableAdapter()
        CType(Me.MsPermitDbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Permit ID"
        '
        'permitidbox
        '
        Me.permitidbox.Location = New System.Drawing.Point(142, 15)
        Me.permitidbox.Name = "permitidbox"
        Me.permitidbox.Size = New System.Drawing.Size(230, 20)
        Me.permitidbox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Date Issued"
        '
        'dateissuedbox
        '
        Me.dateissuedbox.Location = New System.Drawing.Point(142, 47)
        Me.dateissuedbox.Name = "dateissuedbox"
        Me.dateissuedbox.Size = New System.Drawing.Size(230, 20)
        Me.dateissuedbox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Building"
        '
        'buildingbox
        '
        Me.buildingbox.Location = New System.Drawing.Point(142, 79)
        Me.buildingbox.Name = "buildingbox"
        Me.buildingbox.Size = New System.Drawing.Size(230, 20)
        Me.buildingbox.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Floor and Department"
        '
        'floordeptbox
        '
        Me.floordeptbox.Location = New System.Drawing.Point(142, 111)
        Me.floordeptbox.Name = "floordeptbox"
        Me.floordeptbox.Size = New System.Drawing.Size(230, 20)
        Me.floordeptbox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Work to do"
        '
        'worktodobox
        '
        Me.worktodobox.Location = New System.Drawing.Point(142, 143)
        Me.worktodobox.Name = "worktodobox"
        Me.worktodobox.Size = New System.Drawing.Size(230, 20)
        Me.worktodobox.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(402, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Start Date"
        '
        'startdate
        '
        Me.startdate.Location = New System.Drawing.Point(532, 15)
        Me.startdate.Name = "startdate"
        Me.startdate.Size = New System.Drawing.Size(230, 20)
        Me.startdate.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(402, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Permit Expiration Date"
        '
        'expirationbox
        '
        Me.expirationbox.Location = New System.Drawing.Point(532, 47)
        Me.expirationbox.Name = "expirationbox"
        Me.expirationbox.Size = New System.Drawing.Size(230, 20)
        Me.expirationbox.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(402, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Permit Requested By"
        '
        'requestbox
        '
        Me.requestbox.Location = New System.Drawing.Point(532, 79)
        Me.requestbox.Name = "requestbox"
        Me.requestbox.Size = New System.Drawing.Size(230, 20)
        Me.requestbox.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(402, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Title"
        '
        'titlebox
        '
        Me.titlebox.Location = New System.Drawing.Point(532, 111)
        Me.titlebox.Name = "titlebox"
        Me.titlebox.Size = New System.Drawing.Size(230, 20)
        Me.titlebox.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(402, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Safety Officer"
        '
        'safetyofficerbox
        '
        Me.safetyofficerbox.Location = New System.Drawing.Point(532, 143)
        Me.safetyofficerbox.Name = "safetyofficerbox"
        Me.safetyofficerbox.Size = New System.Drawing.Size(230, 20)
        Me.safetyofficerbox.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(142, 185)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Save"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(272, 185)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Cancel"
        '
        'MsPermitDbDataSet
        '
        Me.MsPermitDbDataSet.DataSetName = "msPermitDbDataSet"
        Me.MsPermitDbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HotpermitTableAdapter
        '
        Me.HotpermitTableAdapter.ClearBeforeFill = True
        '
        'HotWork
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 230)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.safetyofficerbox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.titlebox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.requestbox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.expirationbox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.startdate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.worktodobox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.floordeptbox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.buildingbox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dateissuedbox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.permitidbox)
        Me.Controls.Add(Me.Label1)
        Me.Name = "HotWork"
        Me.Text = "New Hot Work Permit"
        CType(Me.MsPermitDbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents permitidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dateissuedbox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents buildingbox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents floordeptbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents worktodobox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents startdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents expirationbox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents requestbox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents titlebox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents safetyofficerbox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MsPermitDbDataSet As MaintainanceScheduler.msPermitDbDataSet
    Friend WithEvents HotpermitTableAdapter As MaintainanceScheduler.msPermitDbDataSetTableAdapters.hotpermitTableAdapter
End Class
