<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizRegInfo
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
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim PostalCodeLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim CompanyLabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizRegInfo))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnActivate = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboxMailings = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.bsSystem = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSTransaction = New FenlaLor.DSTransaction
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtCompany = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblActivationNote = New System.Windows.Forms.Label
        Me.lblActivate = New System.Windows.Forms.Label
        Me.lblShortcut = New System.Windows.Forms.Label
        Me.taSystem = New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
        Me.TableAdapterManager = New FenlaLor.DSTransactionTableAdapters.TableAdapterManager
        Me.rbPhone = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        PhoneLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        CountryLabel = New System.Windows.Forms.Label
        PostalCodeLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        Address2Label = New System.Windows.Forms.Label
        Address1Label = New System.Windows.Forms.Label
        CompanyLabel = New System.Windows.Forms.Label
        LastNameLabel = New System.Windows.Forms.Label
        FirstNameLabel = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.bsSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PhoneLabel
        '
        resources.ApplyResources(PhoneLabel, "PhoneLabel")
        PhoneLabel.Name = "PhoneLabel"
        '
        'EmailLabel
        '
        resources.ApplyResources(EmailLabel, "EmailLabel")
        EmailLabel.Name = "EmailLabel"
        '
        'CountryLabel
        '
        resources.ApplyResources(CountryLabel, "CountryLabel")
        CountryLabel.Name = "CountryLabel"
        '
        'PostalCodeLabel
        '
        resources.ApplyResources(PostalCodeLabel, "PostalCodeLabel")
        PostalCodeLabel.Name = "PostalCodeLabel"
        '
        'StateLabel
        '
        resources.ApplyResources(StateLabel, "StateLabel")
        StateLabel.Name = "StateLabel"
        '
        'CityLabel
        '
        resources.ApplyResources(CityLabel, "CityLabel")
        CityLabel.Name = "CityLabel"
        '
        'Address2Label
        '
        resources.ApplyResources(Address2Label, "Address2Label")
        Address2Label.Name = "Address2Label"
        '
        'Address1Label
        '
        resources.ApplyResources(Address1Label, "Address1Label")
        Address1Label.Name = "Address1Label"
        '
        'CompanyLabel
        '
        resources.ApplyResources(CompanyLabel, "CompanyLabel")
        CompanyLabel.Name = "CompanyLabel"
        '
        'LastNameLabel
        '
        resources.ApplyResources(LastNameLabel, "LastNameLabel")
        LastNameLabel.Name = "LastNameLabel"
        '
        'FirstNameLabel
        '
        resources.ApplyResources(FirstNameLabel, "FirstNameLabel")
        FirstNameLabel.Name = "FirstNameLabel"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        '
        'btnActivate
        '
        resources.ApplyResources(Me.btnActivate, "btnActivate")
        Me.btnActivate.Name = "btnActivate"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboxMailings)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(PhoneLabel)
        Me.GroupBox2.Controls.Add(Me.txtPhone)
        Me.GroupBox2.Controls.Add(EmailLabel)
        Me.GroupBox2.Controls.Add(Me.txtEmail)
        Me.GroupBox2.Controls.Add(CountryLabel)
        Me.GroupBox2.Controls.Add(Me.txtCountry)
        Me.GroupBox2.Controls.Add(PostalCodeLabel)
        Me.GroupBox2.Controls.Add(Me.txtPostalCode)
        Me.GroupBox2.Controls.Add(StateLabel)
        Me.GroupBox2.Controls.Add(Me.txtState)
        Me.GroupBox2.Controls.Add(CityLabel)
        Me.GroupBox2.Controls.Add(Me.txtCity)
        Me.GroupBox2.Controls.Add(Address2Label)
        Me.GroupBox2.Controls.Add(Me.txtAddress2)
        Me.GroupBox2.Controls.Add(Address1Label)
        Me.GroupBox2.Controls.Add(Me.txtAddress1)
        Me.GroupBox2.Controls.Add(CompanyLabel)
        Me.GroupBox2.Controls.Add(Me.txtCompany)
        Me.GroupBox2.Controls.Add(LastNameLabel)
        Me.GroupBox2.Controls.Add(Me.txtLastName)
        Me.GroupBox2.Controls.Add(FirstNameLabel)
        Me.GroupBox2.Controls.Add(Me.txtFirstName)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'cboxMailings
        '
        Me.cboxMailings.Checked = True
        Me.cboxMailings.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.cboxMailings, "cboxMailings")
        Me.cboxMailings.Name = "cboxMailings"
        Me.cboxMailings.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Name = "Label8"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.DarkRed
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.DarkRed
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Name = "Label1"
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "Phone", True))
        resources.ApplyResources(Me.txtPhone, "txtPhone")
        Me.txtPhone.Name = "txtPhone"
        '
        'bsSystem
        '
        Me.bsSystem.DataMember = "tblSystem"
        Me.bsSystem.DataSource = Me.DSTransaction
        '
        'DSTransaction
        '
        Me.DSTransaction.DataSetName = "DSTransaction"
        Me.DSTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "Email", True))
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.Name = "txtEmail"
        '
        'txtCountry
        '
        Me.txtCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "Country", True))
        resources.ApplyResources(Me.txtCountry, "txtCountry")
        Me.txtCountry.Name = "txtCountry"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "PostalCode", True))
        resources.ApplyResources(Me.txtPostalCode, "txtPostalCode")
        Me.txtPostalCode.Name = "txtPostalCode"
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "State", True))
        resources.ApplyResources(Me.txtState, "txtState")
        Me.txtState.Name = "txtState"
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "City", True))
        resources.ApplyResources(Me.txtCity, "txtCity")
        Me.txtCity.Name = "txtCity"
        '
        'txtAddress2
        '
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "Address2", True))
        resources.ApplyResources(Me.txtAddress2, "txtAddress2")
        Me.txtAddress2.Name = "txtAddress2"
        '
        'txtAddress1
        '
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "Address1", True))
        resources.ApplyResources(Me.txtAddress1, "txtAddress1")
        Me.txtAddress1.Name = "txtAddress1"
        '
        'txtCompany
        '
        Me.txtCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "Company", True))
        resources.ApplyResources(Me.txtCompany, "txtCompany")
        Me.txtCompany.Name = "txtCompany"
        '
        'txtLastName
        '
        Me.txtLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "LastName", True))
        resources.ApplyResources(Me.txtLastName, "txtLastName")
        Me.txtLastName.Name = "txtLastName"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSystem, "FirstName", True))
        resources.ApplyResources(Me.txtFirstName, "txtFirstName")
        Me.txtFirstName.Name = "txtFirstName"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.DarkRed
        Me.Label6.Name = "Label6"
        '
        'lblActivationNote
        '
        resources.ApplyResources(Me.lblActivationNote, "lblActivationNote")
        Me.lblActivationNote.Name = "lblActivationNote"
        '
        'lblActivate
        '
        resources.ApplyResources(Me.lblActivate, "lblActivate")
        Me.lblActivate.Name = "lblActivate"
        '
        'lblShortcut
        '
        resources.ApplyResources(Me.lblShortcut, "lblShortcut")
        Me.lblShortcut.Name = "lblShortcut"
        '
        'taSystem
        '
        Me.taSystem.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblAccessRightsCompanyTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessRightsLocationTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessRightsShiftTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessUsersTableAdapter = Nothing
        Me.TableAdapterManager.tblCompanyTableAdapter = Nothing
        Me.TableAdapterManager.tblDailyTableAdapter = Nothing
        Me.TableAdapterManager.tblDepartmentTableAdapter = Nothing
        Me.TableAdapterManager.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager.tblJobTableAdapter = Nothing
        Me.TableAdapterManager.tblJuryTableAdapter = Nothing
        Me.TableAdapterManager.tblLocationTableAdapter = Nothing
        Me.TableAdapterManager.tblOvertimeTableAdapter = Nothing
        Me.TableAdapterManager.tblPayTypeTableAdapter = Nothing
        Me.TableAdapterManager.tblPersonTableAdapter = Nothing
        Me.TableAdapterManager.tblProfile1TableAdapter = Nothing
        Me.TableAdapterManager.tblPTOTableAdapter = Nothing
        Me.TableAdapterManager.tblShiftTableAdapter = Nothing
        Me.TableAdapterManager.tblSystemTableAdapter = Me.taSystem
        Me.TableAdapterManager.tblTotalsTableAdapter = Nothing
        Me.TableAdapterManager.tblTransactions1TableAdapter = Nothing
        Me.TableAdapterManager.tblVacationTableAdapter = Nothing
        Me.TableAdapterManager.tblWarningsTableAdapter = Nothing
        Me.TableAdapterManager.tblWeeklyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FenlaLor.DSTransactionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'rbPhone
        '
        resources.ApplyResources(Me.rbPhone, "rbPhone")
        Me.rbPhone.Name = "rbPhone"
        Me.rbPhone.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'WizRegInfo
        '
        Me.AcceptButton = Me.btnCancel
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.rbPhone)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblShortcut)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblActivate)
        Me.Controls.Add(Me.lblActivationNote)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizRegInfo"
        Me.ShowInTaskbar = False
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.bsSystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblActivationNote As System.Windows.Forms.Label
    Friend WithEvents lblActivate As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DSTransaction As FenlaLor.DSTransaction
    Friend WithEvents bsSystem As System.Windows.Forms.BindingSource
    Friend WithEvents taSystem As FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
    Friend WithEvents TableAdapterManager As FenlaLor.DSTransactionTableAdapters.TableAdapterManager
    Friend WithEvents lblShortcut As System.Windows.Forms.Label
    Friend WithEvents rbPhone As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents cboxMailings As System.Windows.Forms.CheckBox

End Class
