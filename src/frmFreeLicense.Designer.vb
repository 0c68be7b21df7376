Partial Public Class frmFreeLicense
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblConfirmPassword As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents lblFaxNo As System.Windows.Forms.Label
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents lblTelNo As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblPostalCode As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents hplTermsOfUse As System.Windows.Forms.LinkLabel
    Friend WithEvents chkTermsOfUse As System.Windows.Forms.CheckBox
    Friend WithEvents txtConfirmPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtFaxNo As System.Windows.Forms.TextBox
    Friend WithEvents txtTelNo As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents ddlCountry As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.hplTermsOfUse = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ddlCountry = New System.Windows.Forms.ComboBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.txtFaxNo = New System.Windows.Forms.TextBox
        Me.txtTelNo = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.lblFaxNo = New System.Windows.Forms.Label
        Me.lblTelNo = New System.Windows.Forms.Label
        Me.lblCountry = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblPostalCode = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtConfirmPassword = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblConfirmPassword = New System.Windows.Forms.Label
        Me.lblPassword = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.chkTermsOfUse = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1})
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(392, 472)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.hplTermsOfUse, Me.GroupBox2, Me.GroupBox1, Me.btnSubmit, Me.chkTermsOfUse})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(384, 446)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Registration"
        '
        'hplTermsOfUse
        '
        Me.hplTermsOfUse.Location = New System.Drawing.Point(272, 392)
        Me.hplTermsOfUse.Name = "hplTermsOfUse"
        Me.hplTermsOfUse.TabIndex = 4
        Me.hplTermsOfUse.TabStop = True
        Me.hplTermsOfUse.Text = "Terms of Use"
        Me.hplTermsOfUse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.ddlCountry, Me.txtCompanyName, Me.txtFaxNo, Me.txtTelNo, Me.txtState, Me.txtCity, Me.txtPostalCode, Me.txtAddress2, Me.txtAddress1, Me.txtName, Me.lblCompanyName, Me.lblFaxNo, Me.lblTelNo, Me.lblCountry, Me.lblState, Me.lblCity, Me.lblPostalCode, Me.lblAddress, Me.lblName})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 272)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "User Information"
        '
        'ddlCountry
        '
        Me.ddlCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCountry.Location = New System.Drawing.Point(120, 168)
        Me.ddlCountry.Name = "ddlCountry"
        Me.ddlCountry.Size = New System.Drawing.Size(152, 21)
        Me.ddlCountry.TabIndex = 12
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(120, 240)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(152, 20)
        Me.txtCompanyName.TabIndex = 18
        Me.txtCompanyName.Text = ""
        '
        'txtFaxNo
        '
        Me.txtFaxNo.Location = New System.Drawing.Point(120, 216)
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Size = New System.Drawing.Size(152, 20)
        Me.txtFaxNo.TabIndex = 16
        Me.txtFaxNo.Text = ""
        '
        'txtTelNo
        '
        Me.txtTelNo.Location = New System.Drawing.Point(120, 192)
        Me.txtTelNo.Name = "txtTelNo"
        Me.txtTelNo.Size = New System.Drawing.Size(152, 20)
        Me.txtTelNo.TabIndex = 14
        Me.txtTelNo.Text = ""
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(120, 144)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(152, 20)
        Me.txtState.TabIndex = 10
        Me.txtState.Text = ""
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(120, 120)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(152, 20)
        Me.txtCity.TabIndex = 8
        Me.txtCity.Text = ""
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(120, 96)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(152, 20)
        Me.txtPostalCode.TabIndex = 6
        Me.txtPostalCode.Text = ""
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(120, 72)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(152, 20)
        Me.txtAddress2.TabIndex = 4
        Me.txtAddress2.Text = ""
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(120, 48)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(152, 20)
        Me.txtAddress1.TabIndex = 3
        Me.txtAddress1.Text = ""
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(120, 24)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(152, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = ""
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Location = New System.Drawing.Point(16, 240)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(104, 23)
        Me.lblCompanyName.TabIndex = 17
        Me.lblCompanyName.Text = "Company Name"
        '
        'lblFaxNo
        '
        Me.lblFaxNo.Location = New System.Drawing.Point(16, 216)
        Me.lblFaxNo.Name = "lblFaxNo"
        Me.lblFaxNo.Size = New System.Drawing.Size(104, 23)
        Me.lblFaxNo.TabIndex = 15
        Me.lblFaxNo.Text = "Fax No"
        '
        'lblTelNo
        '
        Me.lblTelNo.Location = New System.Drawing.Point(16, 192)
        Me.lblTelNo.Name = "lblTelNo"
        Me.lblTelNo.Size = New System.Drawing.Size(104, 23)
        Me.lblTelNo.TabIndex = 13
        Me.lblTelNo.Text = "Tel No"
        '
        'lblCountry
        '
        Me.lblCountry.Location = New System.Drawing.Point(16, 168)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(104, 23)
        Me.lblCountry.TabIndex = 11
        Me.lblCountry.Text = "Country"
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(16, 144)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(104, 23)
        Me.lblState.TabIndex = 9
        Me.lblState.Text = "State"
        '
        'lblCity
        '
        Me.lblCity.Location = New System.Drawing.Point(16, 120)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(104, 23)
        Me.lblCity.TabIndex = 7
        Me.lblCity.Text = "City"
        '
        'lblPostalCode
        '
        Me.lblPostalCode.Location = New System.Drawing.Point(16, 96)
        Me.lblPostalCode.Name = "lblPostalCode"
        Me.lblPostalCode.Size = New System.Drawing.Size(104, 23)
        Me.lblPostalCode.TabIndex = 5
        Me.lblPostalCode.Text = "Post Code"
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(16, 48)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(104, 23)
        Me.lblAddress.TabIndex = 2
        Me.lblAddress.Text = "Address"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(16, 24)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(104, 23)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name*"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtConfirmPassword, Me.txtPassword, Me.txtEmail, Me.lblConfirmPassword, Me.lblPassword, Me.lblEmail})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Login Information"
        '
        'txtConfirmPassword
        '
        Me.txtConfirmPassword.Location = New System.Drawing.Point(120, 72)
        Me.txtConfirmPassword.Name = "txtConfirmPassword"
        Me.txtConfirmPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmPassword.Size = New System.Drawing.Size(152, 20)
        Me.txtConfirmPassword.TabIndex = 5
        Me.txtConfirmPassword.Text = ""
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(120, 48)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(152, 20)
        Me.txtPassword.TabIndex = 3
        Me.txtPassword.Text = ""
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(120, 24)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(152, 20)
        Me.txtEmail.TabIndex = 1
        Me.txtEmail.Text = ""
        '
        'lblConfirmPassword
        '
        Me.lblConfirmPassword.Location = New System.Drawing.Point(16, 72)
        Me.lblConfirmPassword.Name = "lblConfirmPassword"
        Me.lblConfirmPassword.Size = New System.Drawing.Size(104, 23)
        Me.lblConfirmPassword.TabIndex = 4
        Me.lblConfirmPassword.Text = "Confirm Password*"
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(16, 48)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(104, 23)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password*"
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(16, 24)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(104, 23)
        Me.lblEmail.TabIndex = 0
        Me.lblEmail.Text = "Email (Login ID)*"
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(152, 416)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.TabIndex = 3
        Me.btnSubmit.Text = "Submit"
        '
        'chkTermsOfUse
        '
        Me.chkTermsOfUse.Location = New System.Drawing.Point(16, 392)
        Me.chkTermsOfUse.Name = "chkTermsOfUse"
        Me.chkTermsOfUse.Size = New System.Drawing.Size(256, 24)
        Me.chkTermsOfUse.TabIndex = 2
        Me.chkTermsOfUse.Text = "By checking the box I agree to the SymeZa "
        '
        'frmFreeLicense
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 486)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFreeLicense"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Free License"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
