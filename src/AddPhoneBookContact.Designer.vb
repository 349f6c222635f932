<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddPhoneBookContact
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
        Me.contactidbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.acctbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.companybox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.firstnamebox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lastnamebox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.titlebox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.addressbox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.citybox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.statebox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.zipbox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.phonenobox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.faxbox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.emailbox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.websitebox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.altphonebox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.altemailbox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.altaddbox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PhoneBookTableAdapter = New MaintainanceScheduler.msPBdbDataSetTableAdapters.PhoneBookTableAdapter()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "* Contact ID"
        '
        'contactidbox
        '
        Me.contactidbox.Location = New System.Drawing.Point(142, 15)
        Me.contactidbox.Name = "contactidbox"
        Me.contactidbox.Size = New System.Drawing.Size(230, 20)
        Me.contactidbox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Account Number"
        '
        'acctbox
        '
        Me.acctbox.Location = New System.Drawing.Point(142, 47)
        Me.acctbox.Name = "acctbox"
        Me.acctbox.Size = New System.Drawing.Size(230, 20)
        Me.acctbox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "* Company"
        '
        'companybox
        '
        Me.companybox.Location = New System.Drawing.Point(142, 79)
        Me.companybox.Name = "companybox"
        Me.companybox.Size = New System.Drawing.Size(230, 20)
        Me.companybox.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "First Name"
        '
        'firstnamebox
        '
        Me.firstnamebox.Location = New System.Drawing.Point(142, 111)
        Me.firstnamebox.Name = "firstnamebox"
        Me.firstnamebox.Size = New System.Drawing.Size(230, 20)
        Me.firstnamebox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Last Name"
        '
        'lastnamebox
        '
        Me.lastnamebox.Location = New System.Drawing.Point(142, 143)
        Me.lastnamebox.Name = "lastnamebox"
        Me.lastnamebox.Size = New System.Drawing.Size(230, 20)
        Me.lastnamebox.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "*Title"
        '
        'titlebox
        '
        Me.titlebox.Location = New System.Drawing.Point(142, 175)
        Me.titlebox.Name = "titlebox"
        Me.titlebox.Size = New System.Drawing.Size(230, 20)
        Me.titlebox.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Address"
        '
        'addressbox
        '
        Me.addressbox.Location = New System.Drawing.Point(142, 207)
        Me.addressbox.Name = "addressbox"
        Me.addressbox.Size = New System.Drawing.Size(230, 20)
        Me.addressbox.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "City"
        '
        'citybox
        '
        Me.citybox.Location = New System.Drawing.Point(142, 239)
        Me.citybox.Name = "citybox"
        Me.citybox.Size = New System.Drawing.Size(230, 20)
        Me.citybox.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "State"
        '
        'statebox
        '
        Me.statebox.Location = New System.Drawing.Point(142, 271)
        Me.statebox.Name = "statebox"
        Me.statebox.Size = New System.Drawing.Size(230, 20)
        Me.statebox.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(402, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Zip"
        '
        'zipbox
        '
        Me.zipbox.Location = New System.Drawing.Point(532, 15)
        Me.zipbox.Name = "zipbox"
        Me.zipbox.Size = New System.Drawing.Size(230, 20)
        Me.zipbox.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(402, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Phone Number"
        '
        'phonenobox
        '
        Me.phonenobox.Location = New System.Drawing.Point(532, 47)
        Me.phonenobox.Name = "phonenobox"
        Me.phonenobox.Size = New System.Drawing.Size(230, 20)
        Me.phonenobox.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(402, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Fax Number"
        '
        'faxbox
        '
        Me.faxbox.Location = New System.Drawing.Point(532, 79)
        Me.faxbox.Name = "faxbox"
        Me.faxbox.Size = New System.Drawing.Size(230, 20)
        Me.faxbox.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(402, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "E-Mail"
        '
        'emailbox
        '
        Me.emailbox.Location = New System.Drawing.Point(532, 111)
        Me.emailbox.Name = "emailbox"
        Me.emailbox.Size = New System.Drawing.Size(230, 20)
        Me.emailbox.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(402, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Web Site"
        '
        'websitebox
        '
        Me.websitebox.Location = New System.Drawing.Point(532, 143)
        Me.websitebox.Name = "websitebox"
        Me.websitebox.Size = New System.Drawing.Size(230, 20)
        Me.websitebox.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(402, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Alternative Phone Number"
        '
        'altphonebox
        '
        Me.altphonebox.Location = New System.Drawing.Point(532, 175)
        Me.altphonebox.Name = "altphonebox"
        Me.altphonebox.Size = New System.Drawing.Size(230, 20)
        Me.altphonebox.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(402, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Alternate E-Mail"
        '
        'altemailbox
        '
        Me.altemailbox.Location = New System.Drawing.Point(532, 207)
        Me.altemailbox.Name = "altemailbox"
        Me.altemailbox.Size = New System.Drawing.Size(230, 20)
        Me.altemailbox.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(402, 242)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Alternate Address"
        '
        'altaddbox
        '
        Me.altaddbox.Location = New System.Drawing.Point(532, 239)
        Me.altaddbox.Name = "altaddbox"
        Me.altaddbox.Size = New System.Drawing.Size(230, 20)
        Me.altaddbox.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(142, 313)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Save"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(272, 313)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Cancel"
        '
        'PhoneBookTableAdapter
        '
        Me.PhoneBookTableAdapter.ClearBeforeFill = True
        '
        'AddPhoneBookContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 358)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.altaddbox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.altemailbox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.altphonebox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.websitebox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.emailbox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.faxbox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.phonenobox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.zipbox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.statebox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.citybox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.addressbox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.titlebox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lastnamebox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.firstnamebox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.companybox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.acctbox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.contactidbox)
        Me.Controls.Add(Me.Label1)
        Me.Name = "AddPhoneBookContact"
        Me.Text = "New Phone Book Contact"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents contactidbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents acctbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents companybox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents firstnamebox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lastnamebox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents titlebox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents addressbox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents citybox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents statebox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents zipbox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents phonenobox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents faxbox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents emailbox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents websitebox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents altphonebox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents altemailbox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents altaddbox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PhoneBookTableAdapter As MaintainanceScheduler.msPBdbDataSetTableAdapters.PhoneBookTableAdapter
End Class
