<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GradientFormHeader1 = New MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader(Me.components)
        Me.Customers = New BusinessBindingSourceSample.CustomersBO(Me.components)
        Me.MyBindingSource = New MicroFour.StrataFrame.Business.BusinessBindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.Label1 = New MicroFour.StrataFrame.UI.Windows.Forms.Label()
        Me.lblRowIndex = New MicroFour.StrataFrame.UI.Windows.Forms.Label()
        Me.lnkGoTop = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel()
        Me.lnkGoBottom = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel()
        Me.lnkPrevious = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel()
        Me.lnkNext = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New MicroFour.StrataFrame.UI.Windows.Forms.GroupBox()
        Me.GroupBox2 = New MicroFour.StrataFrame.UI.Windows.Forms.GroupBox()
        Me.Label3 = New MicroFour.StrataFrame.UI.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lnkSave = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel()
        Me.lnkUndo = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GradientFormHeader1
        '
        Me.GradientFormHeader1.DetailText = "This sample demonstrates how to use the business binding source control."
        Me.GradientFormHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GradientFormHeader1.HeaderImage = CType(resources.GetObject("GradientFormHeader1.HeaderImage"), System.Drawing.Image)
        Me.GradientFormHeader1.Location = New System.Drawing.Point(0, 0)
        Me.GradientFormHeader1.Name = "GradientFormHeader1"
        Me.GradientFormHeader1.ParentContainer = Me
        Me.GradientFormHeader1.PropertyToLocalize = "Title"
        Me.GradientFormHeader1.Size = New System.Drawing.Size(630, 60)
        Me.GradientFormHeader1.TabIndex = 0
        Me.GradientFormHeader1.TabStop = False
        Me.GradientFormHeader1.Title = "Business Binding Source Sample"
        '
        'Customers
        '
        Me.Customers.ParentContainer = Me
        Me.Customers.SynchronizingObject = Me
        '
        'MyBindingSource
        '
        Me.MyBindingSource.BusinessObject = Me.Customers
        Me.MyBindingSource.ParentForm = Me
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustCompanyDataGridViewTextBoxColumn, Me.CustPrefixDataGridViewTextBoxColumn, Me.CustFirstNameDataGridViewTextBoxColumn, Me.CustMiddleNameDataGridViewTextBoxColumn, Me.CustLastNameDataGridViewTextBoxColumn, Me.CustSuffixDataGridViewTextBoxColumn, Me.CustAddress1DataGridViewTextBoxColumn, Me.CustAddress2DataGridViewTextBoxColumn, Me.CustCityDataGridViewTextBoxColumn, Me.CustStateDataGridViewTextBoxColumn, Me.CustPostalDataGridViewTextBoxColumn, Me.CustCountryDataGridViewTextBoxColumn, Me.CustEmailDataGridViewTextBoxColumn, Me.CustPhoneDayDataGridViewTextBoxColumn, Me.CustPhoneDayTypeDataGridViewTextBoxColumn, Me.CustPhoneNightDataGridViewTextBoxColumn, Me.CustPhoneNightTypeDataGridViewTextBoxColumn, Me.CustCreatedDataGridViewTextBoxColumn, Me.CustVersionDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MyBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(17, 77)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.DefaultCellStyle.NullValue = """"""
        Me.DataGridView1.Size = New System.Drawing.Size(596, 225)
        Me.DataGridView1.TabIndex = 1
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.IgnoreManageReadOnlyState = True
        Me.Label1.Location = New System.Drawing.Point(14, 307)
        Me.Label1.Name = "Label1"
        Me.Label1.ParentContainer = Me
        Me.Label1.Size = New System.Drawing.Size(120, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Current Row Index:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowIndex
        '
        Me.lblRowIndex.IgnoreManageReadOnlyState = True
        Me.lblRowIndex.Location = New System.Drawing.Point(140, 307)
        Me.lblRowIndex.Name = "lblRowIndex"
        Me.lblRowIndex.ParentContainer = Me
        Me.lblRowIndex.Size = New System.Drawing.Size(88, 23)
        Me.lblRowIndex.TabIndex = 3
        Me.lblRowIndex.Text = "..."
        Me.lblRowIndex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkGoTop
        '
        Me.lnkGoTop.AutoSize = True
        Me.lnkGoTop.IgnoreManageReadOnlyState = True
        Me.lnkGoTop.Location = New System.Drawing.Point(399, 312)
        Me.lnkGoTop.Name = "lnkGoTop"
        Me.lnkGoTop.ParentContainer = Me
        Me.lnkGoTop.Size = New System.Drawing.Size(41, 13)
        Me.lnkGoTop.TabIndex = 4
        Me.lnkGoTop.TabStop = True
        Me.lnkGoTop.Text = "<< Top"
        '
        'lnkGoBottom
        '
        Me.lnkGoBottom.AutoSize = True
        Me.lnkGoBottom.IgnoreManageReadOnlyState = True
        Me.lnkGoBottom.Location = New System.Drawing.Point(558, 312)
        Me.lnkGoBottom.Name = "lnkGoBottom"
        Me.lnkGoBottom.ParentContainer = Me
        Me.lnkGoBottom.Size = New System.Drawing.Size(55, 13)
        Me.lnkGoBottom.TabIndex = 5
        Me.lnkGoBottom.TabStop = True
        Me.lnkGoBottom.Text = "Bottom >>"
        '
        'lnkPrevious
        '
        Me.lnkPrevious.AutoSize = True
        Me.lnkPrevious.IgnoreManageReadOnlyState = True
        Me.lnkPrevious.Location = New System.Drawing.Point(448, 312)
        Me.lnkPrevious.Name = "lnkPrevious"
        Me.lnkPrevious.ParentContainer = Me
        Me.lnkPrevious.Size = New System.Drawing.Size(57, 13)
        Me.lnkPrevious.TabIndex = 6
        Me.lnkPrevious.TabStop = True
        Me.lnkPrevious.Text = "< Previous"
        '
        'lnkNext
        '
        Me.lnkNext.AutoSize = True
        Me.lnkNext.IgnoreManageReadOnlyState = True
        Me.lnkNext.Location = New System.Drawing.Point(514, 312)
        Me.lnkNext.Name = "lnkNext"
        Me.lnkNext.ParentContainer = Me
        Me.lnkNext.Size = New System.Drawing.Size(38, 13)
        Me.lnkNext.TabIndex = 7
        Me.lnkNext.TabStop = True
        Me.lnkNext.Text = "Next >"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.IgnoreManageReadOnlyState = True
        Me.GroupBox1.Location = New System.Drawing.Point(17, 334)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.ParentContainer = Me
        Me.GroupBox1.Size = New System.Drawing.Size(596, 100)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Binding to Standard or 3rd Party Controls"
        '
        'GroupBox2
        '
        Me.GroupBox2.IgnoreManageReadOnlyState = True
        Me.GroupBox2.Location = New System.Drawing.Point(207, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.ParentContainer = Me
        Me.GroupBox2.Size = New System.Drawing.Size(2, 75)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.IgnoreManageReadOnlyState = True
        Me.Label3.Location = New System.Drawing.Point(215, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.ParentContainer = Me
        Me.Label3.Size = New System.Drawing.Size(375, 76)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MyBindingSource, "cust_LastName", True))
        Me.Label2.Location = New System.Drawing.Point(15, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.MyBindingSource
        Me.ComboBox1.DisplayMember = "cust_LastName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(18, 57)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(183, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "cust_pk"
        '
        'lnkSave
        '
        Me.lnkSave.AutoSize = True
        Me.lnkSave.IgnoreManageReadOnlyState = True
        Me.lnkSave.Location = New System.Drawing.Point(294, 312)
        Me.lnkSave.Name = "lnkSave"
        Me.lnkSave.ParentContainer = Me
        Me.lnkSave.Size = New System.Drawing.Size(32, 13)
        Me.lnkSave.TabIndex = 9
        Me.lnkSave.TabStop = True
        Me.lnkSave.Text = "Save"
        '
        'lnkUndo
        '
        Me.lnkUndo.AutoSize = True
        Me.lnkUndo.IgnoreManageReadOnlyState = True
        Me.lnkUndo.Location = New System.Drawing.Point(332, 312)
        Me.lnkUndo.Name = "lnkUndo"
        Me.lnkUndo.ParentContainer = Me
        Me.lnkUndo.Size = New System.Drawing.Size(33, 13)
        Me.lnkUndo.TabIndex = 10
        Me.lnkUndo.TabStop = True
        Me.lnkUndo.Text = "Undo"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 446)
        Me.Controls.Add(Me.lnkUndo)
        Me.Controls.Add(Me.lnkSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lnkNext)
        Me.Controls.Add(Me.lnkPrevious)
        Me.Controls.Add(Me.lnkGoBottom)
        Me.Controls.Add(Me.lnkGoTop)
        Me.Controls.Add(Me.lblRowIndex)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GradientFormHeader1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.PrimaryBusinessObject = Me.Customers
        Me.ShowInTaskbar = True
        Me.Text = "Binding Source Sample"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GradientFormHeader1 As MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader
    Friend WithEvents Customers As BusinessBindingSourceSample.CustomersBO
    Friend WithEvents MyBindingSource As MicroFour.StrataFrame.Business.BusinessBindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblRowIndex As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents Label1 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents lnkGoTop As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents lnkNext As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents lnkPrevious As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents lnkGoBottom As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As MicroFour.StrataFrame.UI.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents GroupBox2 As MicroFour.StrataFrame.UI.Windows.Forms.GroupBox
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
    Friend WithEvents lnkSave As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents lnkUndo As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel

End Class
