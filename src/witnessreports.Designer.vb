<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class witnessreports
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
        Me.reporttypebox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.witnamebox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.witjobtitlebox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.datereportedbox = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.accdescriptionbox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.whathappendbox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.injurystatebox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.harmingequipmentbox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.firsthandbox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sourceofinfobox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.victimquitbox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WitnessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MsDataDataSet = New MaintainanceScheduler.msDataDataSet()
        Me.WitnessTableAdapter = New MaintainanceScheduler.msDataDataSetTableAdapters.witnessTableAdapter()
        CType(Me.WitnessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Report Type"
        '
        'reporttypebox
        '
        Me.reporttypebox.Items.AddRange(New Object() {"Accident", "Near Miss"})
        Me.reporttypebox.Location = New System.Drawing.Point(230, 15)
        Me.reporttypebox.Name = "reporttypebox"
        Me.reporttypebox.Size = New System.Drawing.Size(250, 20)
        Me.reporttypebox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Name of Witness"
        '
        'witnamebox
        '
        Me.witnamebox.Location = New System.Drawing.Point(230, 43)
        Me.witnamebox.Name = "witnamebox"
        Me.witnamebox.Size = New System.Drawing.Size(250, 20)
        Me.witnamebox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Position/Job Title"
        '
        'witjobtitlebox
        '
        Me.witjobtitlebox.Location = New System.Drawing.Point(230, 71)
        Me.witjobtitlebox.Name = "witjobtitlebox"
        Me.witjobtitlebox.Size = New System.Drawing.Size(250, 20)
        Me.witjobtitlebox.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Date Reported"
        '
        'datereportedbox
        '
        Me.datereportedbox.Location = New System.Drawing.Point(230, 99)
        Me.datereportedbox.Name = "datereportedbox"
        Me.datereportedbox.Size = New System.Drawing.Size(250, 20)
        Me.datereportedbox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Describe the Accident"
        '
        'accdescriptionbox
        '
        Me.accdescriptionbox.Location = New System.Drawing.Point(230, 127)
        Me.accdescriptionbox.Name = "accdescriptionbox"
        Me.accdescriptionbox.Size = New System.Drawing.Size(250, 20)
        Me.accdescriptionbox.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "What happened to the injured person?"
        '
        'whathappendbox
        '
        Me.whathappendbox.Location = New System.Drawing.Point(230, 155)
        Me.whathappendbox.Name = "whathappendbox"
        Me.whathappendbox.Size = New System.Drawing.Size(250, 20)
        Me.whathappendbox.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "State of the Injured Person"
        '
        'injurystatebox
        '
        Me.injurystatebox.Location = New System.Drawing.Point(230, 183)
        Me.injurystatebox.Name = "injurystatebox"
        Me.injurystatebox.Size = New System.Drawing.Size(250, 20)
        Me.injurystatebox.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Equipment or Object that caused Harm"
        '
        'harmingequipmentbox
        '
        Me.harmingequipmentbox.Location = New System.Drawing.Point(230, 211)
        Me.harmingequipmentbox.Name = "harmingequipmentbox"
        Me.harmingequipmentbox.Size = New System.Drawing.Size(250, 20)
        Me.harmingequipmentbox.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Did you see it happen first-hand?"
        '
        'firsthandbox
        '
        Me.firsthandbox.Items.AddRange(New Object() {"Yes", "No"})
        Me.firsthandbox.Location = New System.Drawing.Point(230, 239)
        Me.firsthandbox.Name = "firsthandbox"
        Me.firsthandbox.Size = New System.Drawing.Size(250, 20)
        Me.firsthandbox.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "If not, Source of Information"
        '
        'sourceofinfobox
        '
        Me.sourceofinfobox.Location = New System.Drawing.Point(230, 267)
        Me.sourceofinfobox.Name = "sourceofinfobox"
        Me.sourceofinfobox.Size = New System.Drawing.Size(250, 20)
        Me.sourceofinfobox.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 298)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Did the victim stop work?"
        '
        'victimquitbox
        '
        Me.victimquitbox.Items.AddRange(New Object() {"Yes", "No"})
        Me.victimquitbox.Location = New System.Drawing.Point(230, 295)
        Me.victimquitbox.Name = "victimquitbox"
        Me.victimquitbox.Size = New System.Drawing.Size(250, 20)
        Me.victimquitbox.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 333)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Save Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'WitnessBindingSource
        '
        Me.WitnessBindingSource.DataMember = "witness"
        Me.WitnessBindingSource.DataSource = Me.MsDataDataSet
        '
        'MsDataDataSet
        '
        Me.MsDataDataSet.DataSetName = "msDataDataSet"
        Me.MsDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WitnessTableAdapter
        '
        Me.WitnessTableAdapter.ClearBeforeFill = True
        '
        'witnessreports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 373)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.reporttypebox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.witnamebox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.witjobtitlebox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.datereportedbox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.accdescriptionbox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.whathappendbox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.injurystatebox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.harmingequipmentbox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.firsthandbox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.sourceofinfobox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.victimquitbox)
        Me.Controls.Add(Me.Label11)
        Me.Name = "witnessreports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Witness Report"
        CType(Me.WitnessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents reporttypebox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents witnamebox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents witjobtitlebox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents datereportedbox As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents accdescriptionbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents whathappendbox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents injurystatebox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents harmingequipmentbox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents firsthandbox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sourceofinfobox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents victimquitbox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WitnessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MsDataDataSet As MaintainanceScheduler.msDataDataSet
    Friend WithEvents WitnessTableAdapter As MaintainanceScheduler.msDataDataSetTableAdapters.witnessTableAdapter
End Class
