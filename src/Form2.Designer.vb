<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BusinessBindingSource1 = New MicroFour.StrataFrame.Business.BusinessBindingSource(Me.components)
        Me.Customers = New TestGridView.CustomersBO(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CustpkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPrefixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustFirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustMiddleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustLastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustSuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustAddress1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustAddress2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPostalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustEmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneDayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneNightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCreatedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustVersionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblRow = New MicroFour.StrataFrame.UI.Windows.Forms.Label()
        Me.MaintenanceFormToolStrip1 = New MicroFour.StrataFrame.UI.Windows.Forms.MaintenanceFormToolStrip()
        Me.GradientFormHeader1 = New MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader(Me.components)
        Me.Label1 = New MicroFour.StrataFrame.UI.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BusinessBindingSource1
        '
        Me.BusinessBindingSource1.BusinessObject = Me.Customers
        Me.BusinessBindingSource1.ParentForm = Me
        '
        'Customers
        '
        Me.Customers.ParentContainer = Me
        Me.Customers.SynchronizingObject = Me
        '
        'DataGridView1
        '   
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustpkDataGridViewTextBoxColumn, Me.CustCompanyDataGridViewTextBoxColumn, Me.CustPrefixDataGridViewTextBoxColumn, Me.CustFirstNameDataGridViewTextBoxColumn, Me.CustMiddleNameDataGridViewTextBoxColumn, Me.CustLastNameDataGridViewTextBoxColumn, Me.CustSuffixDataGridViewTextBoxColumn, Me.CustAddress1DataGridViewTextBoxColumn, Me.CustAddress2DataGridViewTextBoxColumn, Me.CustCityDataGridViewTextBoxColumn, Me.CustStateDataGridViewTextBoxColumn, Me.CustPostalDataGridViewTextBoxColumn, Me.CustCountryDataGridViewTextBoxColumn, Me.CustEmailDataGridViewTextBoxColumn, Me.CustPhoneDayDataGridViewTextBoxColumn, Me.CustPhoneDayTypeDataGridViewTextBoxColumn, Me.CustPhoneNightDataGridViewTextBoxColumn, Me.CustPhoneNightTypeDataGridViewTextBoxColumn, Me.CustCreatedDataGridViewTextBoxColumn, Me.CustVersionDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BusinessBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 88)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(649, 368)
        Me.DataGridView1.TabIndex = 0
        '
        'CustpkDataGridViewTextBoxColumn
        '
        Me.CustpkDataGridViewTextBoxColumn.DataPropertyName = "cust_pk"
        Me.CustpkDataGridViewTextBoxColumn.HeaderText = "cust_pk"
        Me.CustpkDataGridViewTextBoxColumn.Name = "CustpkDataGridViewTextBoxColumn"
        '
        'CustCompanyDataGridViewTextBoxColumn
        '
        Me.CustCompanyDataGridViewTextBoxColumn.DataPropertyName = "cust_Company"
        Me.CustCompanyDataGridViewTextBoxColumn.HeaderText = "cust_Company"
        Me.CustCompanyDataGridViewTextBoxColumn.Name = "CustCompanyDataGridViewTextBoxColumn"
        '
        'CustPrefixDataGridViewTextBoxColumn
        '
        Me.CustPrefixDataGridViewTextBoxColumn.DataPropertyName = "cust_Prefix"
        Me.CustPrefixDataGridViewTextBoxColumn.HeaderText = "cust_Prefix"
        Me.CustPrefixDataGridViewTextBoxColumn.Name = "CustPrefixDataGridViewTextBoxColumn"
        '
        'CustFirstNameDataGridViewTextBoxColumn
        '
        Me.CustFirstNameDataGridViewTextBoxColumn.DataPropertyName = "cust_FirstName"
        Me.CustFirstNameDataGridViewTextBoxColumn.HeaderText = "cust_FirstName"
        Me.CustFirstNameDataGridViewTextBoxColumn.Name = "CustFirstNameDataGridViewTextBoxColumn"
        '
        'CustMiddleNameDataGridViewTextBoxColumn
        '
        Me.CustMiddleNameDataGridViewTextBoxColumn.DataPropertyName = "cust_MiddleName"
        Me.CustMiddleNameDataGridViewTextBoxColumn.HeaderText = "cust_MiddleName"
        Me.CustMiddleNameDataGridViewTextBoxColumn.Name = "CustMiddleNameDataGridViewTextBoxColumn"
        '
        'CustLastNameDataGridViewTextBoxColumn
        '
        Me.CustLastNameDataGridViewTextBoxColumn.DataPropertyName = "cust_LastName"
        Me.CustLastNameDataGridViewTextBoxColumn.HeaderText = "cust_LastName"
        Me.CustLastNameDataGridViewTextBoxColumn.Name = "CustLastNameDataGridViewTextBoxColumn"
        '
        'CustSuffixDataGridViewTextBoxColumn
        '
        Me.CustSuffixDataGridViewTextBoxColumn.DataPropertyName = "cust_Suffix"
        Me.CustSuffixDataGridViewTextBoxColumn.HeaderText = "cust_Suffix"
        Me.CustSuffixDataGridViewTextBoxColumn.Name = "CustSuffixDataGridViewTextBoxColumn"
        '
        'CustAddress1DataGridViewTextBoxColumn
        '
        Me.CustAddress1DataGridViewTextBoxColumn.DataPropertyName = "cust_Address1"
        Me.CustAddress1DataGridViewTextBoxColumn.HeaderText = "cust_Address1"
        Me.CustAddress1DataGridViewTextBoxColumn.Name = "CustAddress1DataGridViewTextBoxColumn"
        '
        'CustAddress2DataGridViewTextBoxColumn
        '
        Me.CustAddress2DataGridViewTextBoxColumn.DataPropertyName = "cust_Address2"
        Me.CustAddress2DataGridViewTextBoxColumn.HeaderText = "cust_Address2"
        Me.CustAddress2DataGridViewTextBoxColumn.Name = "CustAddress2DataGridViewTextBoxColumn"
        '
        'CustCityDataGridViewTextBoxColumn
        '
        Me.CustCityDataGridViewTextBoxColumn.DataPropertyName = "cust_City"
        Me.CustCityDataGridViewTextBoxColumn.HeaderText = "cust_City"
        Me.CustCityDataGridViewTextBoxColumn.Name = "CustCityDataGridViewTextBoxColumn"
        '
        'CustStateDataGridViewTextBoxColumn
        '
        Me.CustStateDataGridViewTextBoxColumn.DataPropertyName = "cust_State"
        Me.CustStateDataGridViewTextBoxColumn.HeaderText = "cust_State"
        Me.CustStateDataGridViewTextBoxColumn.Name = "CustStateDataGridViewTextBoxColumn"
        '
        'CustPostalDataGridViewTextBoxColumn
        '
        Me.CustPostalDataGridViewTextBoxColumn.DataPropertyName = "cust_Postal"
        Me.CustPostalDataGridViewTextBoxColumn.HeaderText = "cust_Postal"
        Me.CustPostalDataGridViewTextBoxColumn.Name = "CustPostalDataGridViewTextBoxColumn"
        '
        'CustCountryDataGridViewTextBoxColumn
        '
        Me.CustCountryDataGridViewTextBoxColumn.DataPropertyName = "cust_Country"
        Me.CustCountryDataGridViewTextBoxColumn.HeaderText = "cust_Country"
        Me.CustCountryDataGridViewTextBoxColumn.Name = "CustCountryDataGridViewTextBoxColumn"
        '
        'CustEmailDataGridViewTextBoxColumn
        '
        Me.CustEmailDataGridViewTextBoxColumn.DataPropertyName = "cust_Email"
        Me.CustEmailDataGridViewTextBoxColumn.HeaderText = "cust_Email"
        Me.CustEmailDataGridViewTextBoxColumn.Name = "CustEmailDataGridViewTextBoxColumn"
        '
        'CustPhoneDayDataGridViewTextBoxColumn
        '
        Me.CustPhoneDayDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneDay"
        Me.CustPhoneDayDataGridViewTextBoxColumn.HeaderText = "cust_PhoneDay"
        Me.CustPhoneDayDataGridViewTextBoxColumn.Name = "CustPhoneDayDataGridViewTextBoxColumn"
        '
        'CustPhoneDayTypeDataGridViewTextBoxColumn
        '
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneDayType"
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn.HeaderText = "cust_PhoneDayType"
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn.Name = "CustPhoneDayTypeDataGridViewTextBoxColumn"
        '
        'CustPhoneNightDataGridViewTextBoxColumn
        '
        Me.CustPhoneNightDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneNight"
        Me.CustPhoneNightDataGridViewTextBoxColumn.HeaderText = "cust_PhoneNight"
        Me.CustPhoneNightDataGridViewTextBoxColumn.Name = "CustPhoneNightDataGridViewTextBoxColumn"
        '
        'CustPhoneNightTypeDataGridViewTextBoxColumn
        '
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneNightType"
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn.HeaderText = "cust_PhoneNightType"
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn.Name = "CustPhoneNightTypeDataGridViewTextBoxColumn"
        '
        'CustCreatedDataGridViewTextBoxColumn
        '
        Me.CustCreatedDataGridViewTextBoxColumn.DataPropertyName = "cust_Created"
        Me.CustCreatedDataGridViewTextBoxColumn.HeaderText = "cust_Created"
        Me.CustCreatedDataGridViewTextBoxColumn.Name = "CustCreatedDataGridViewTextBoxColumn"
        '
        'CustVersionDataGridViewTextBoxColumn
        '
        Me.CustVersionDataGridViewTextBoxColumn.DataPropertyName = "cust_Version"
        Me.CustVersionDataGridViewTextBoxColumn.HeaderText = "cust_Version"
        Me.CustVersionDataGridViewTextBoxColumn.Name = "CustVersionDataGridViewTextBoxColumn"
        '
        'lblRow
        '
        Me.lblRow.AutoSize = True
        Me.lblRow.IgnoreManageReadOnlyState = True
        Me.lblRow.Location = New System.Drawing.Point(102, 472)
        Me.lblRow.Name = "lblRow"
        Me.lblRow.ParentContainer = Me
        Me.lblRow.Size = New System.Drawing.Size(39, 13)
        Me.lblRow.TabIndex = 1
        Me.lblRow.Text = "Label1"
        '
        'MaintenanceFormToolStrip1
        '
        Me.MaintenanceFormToolStrip1.AllowMerge = False
        Me.MaintenanceFormToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MaintenanceFormToolStrip1.Location = New System.Drawing.Point(0, 60)
        Me.MaintenanceFormToolStrip1.Name = "MaintenanceFormToolStrip1"
        Me.MaintenanceFormToolStrip1.ParentContainer = Me
        Me.MaintenanceFormToolStrip1.Size = New System.Drawing.Size(715, 25)
        Me.MaintenanceFormToolStrip1.TabIndex = 2
        Me.MaintenanceFormToolStrip1.Text = "MaintenanceFormToolStrip1"
        Me.MaintenanceFormToolStrip1.UseAlternateThemeColors = True
        '
        'GradientFormHeader1
        '
        Me.GradientFormHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GradientFormHeader1.Location = New System.Drawing.Point(0, 0)
        Me.GradientFormHeader1.Name = "GradientFormHeader1"
        Me.GradientFormHeader1.ParentContainer = Me
        Me.GradientFormHeader1.PropertyToLocalize = "Title"
        Me.GradientFormHeader1.Size = New System.Drawing.Size(715, 60)
        Me.GradientFormHeader1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.IgnoreManageReadOnlyState = True
        Me.Label1.Location = New System.Drawing.Point(15, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.ParentContainer = Me
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Current Row:"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 509)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MaintenanceFormToolStrip1)
        Me.Controls.Add(Me.lblRow)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GradientFormHeader1)
        Me.Name = "Form2"
        Me.PrimaryBusinessObject = Me.Customers
        Me.Text = "Form2"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BusinessBindingSource1 As MicroFour.StrataFrame.Business.BusinessBindingSource
    Friend WithEvents Customers As TestGridView.CustomersBO
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CustpkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPrefixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustFirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustMiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustLastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustSuffixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustAddress1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustAddress2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPostalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustEmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneDayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneDayTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneNightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneNightTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCreatedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustVersionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRow As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents MaintenanceFormToolStrip1 As MicroFour.StrataFrame.UI.Windows.Forms.MaintenanceFormToolStrip
    Friend WithEvents Label1 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents GradientFormHeader1 As MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader
End Class
