Partial Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lstUSCondition1 As System.Windows.Forms.ListBox
    Friend WithEvents lstUSCondition2 As System.Windows.Forms.ListBox
    Friend WithEvents lstUSResult1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lstCAResult2 As System.Windows.Forms.ListBox
    Friend WithEvents lstCAResult1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lstCACondition2 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents btnOutputFile As System.Windows.Forms.Button
    Friend WithEvents btnMXDatabase As System.Windows.Forms.Button
    Friend WithEvents lstCACondition1 As System.Windows.Forms.ListBox
    Friend WithEvents btnCADatabase As System.Windows.Forms.Button
    Friend WithEvents txtMXDatabase As System.Windows.Forms.TextBox
    Friend WithEvents txtCADatabase As System.Windows.Forms.TextBox
    Friend WithEvents txtUSDatabase As System.Windows.Forms.TextBox
    Friend WithEvents btnUSDatabase As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRadius As System.Windows.Forms.TextBox
    Friend WithEvents txtOutputFile As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHeaderFontColor As System.Windows.Forms.TextBox
    Friend WithEvents txtHeaderColor As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lstMXResult2 As System.Windows.Forms.ListBox
    Friend WithEvents lstMXResult1 As System.Windows.Forms.ListBox
    Friend WithEvents btnMXResultUp As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lstMXCondition2 As System.Windows.Forms.ListBox
    Friend WithEvents lstMXCondition1 As System.Windows.Forms.ListBox
    Friend WithEvents lstUSResult2 As System.Windows.Forms.ListBox
    Friend WithEvents txtRowColor As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAlternateColor As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRowColor As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnHeaderColor As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnHeaderFontColor As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAlternateColor As System.Windows.Forms.TextBox
    Friend WithEvents btnSLDatabase As System.Windows.Forms.Button
    Friend WithEvents txtSLDatabase As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents dgSL As System.Windows.Forms.DataGrid
    Friend WithEvents btnUSResultDown As System.Windows.Forms.Button
    Friend WithEvents btnUSResultUp As System.Windows.Forms.Button
    Friend WithEvents btnUSResultLeft As System.Windows.Forms.Button
    Friend WithEvents btnUSResultRight As System.Windows.Forms.Button
    Friend WithEvents btnUSConditionDown As System.Windows.Forms.Button
    Friend WithEvents btnUSConditionUp As System.Windows.Forms.Button
    Friend WithEvents btnUSConditionLeft As System.Windows.Forms.Button
    Friend WithEvents btnUSConditionRight As System.Windows.Forms.Button
    Friend WithEvents btnCAResultDown As System.Windows.Forms.Button
    Friend WithEvents btnCAResultUp As System.Windows.Forms.Button
    Friend WithEvents btnCAResultLeft As System.Windows.Forms.Button
    Friend WithEvents btnCAResultRight As System.Windows.Forms.Button
    Friend WithEvents btnCAConditionDown As System.Windows.Forms.Button
    Friend WithEvents btnCAConditionUp As System.Windows.Forms.Button
    Friend WithEvents btnCAConditionLeft As System.Windows.Forms.Button
    Friend WithEvents btnMXResultDown As System.Windows.Forms.Button
    Friend WithEvents btnMXResultLeft As System.Windows.Forms.Button
    Friend WithEvents btnMXResultRight As System.Windows.Forms.Button
    Friend WithEvents btnMXConditionDown As System.Windows.Forms.Button
    Friend WithEvents btnMXConditionUp As System.Windows.Forms.Button
    Friend WithEvents btnMXConditionLeft As System.Windows.Forms.Button
    Friend WithEvents btnMXConditionRight As System.Windows.Forms.Button
    Friend WithEvents btnSLImport As System.Windows.Forms.Button
    Friend WithEvents btnSLImportFile As System.Windows.Forms.Button
    Friend WithEvents txtSLImportFile As System.Windows.Forms.TextBox
    Friend WithEvents btnCAConditionRight As System.Windows.Forms.Button
    Friend WithEvents lblHeaderFontColor As System.Windows.Forms.Label
    Friend WithEvents lblHeaderColor As System.Windows.Forms.Label
    Friend WithEvents lblRowColor As System.Windows.Forms.Label
    Friend WithEvents lblAlternateColor As System.Windows.Forms.Label
    Friend WithEvents lblFontColor As System.Windows.Forms.Label
    Friend WithEvents btnFontColor As System.Windows.Forms.Button
    Friend WithEvents txtFontColor As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
#End Region

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSettings))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnSLDatabase = New System.Windows.Forms.Button()
        Me.txtSLDatabase = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnOutputFile = New System.Windows.Forms.Button()
        Me.btnMXDatabase = New System.Windows.Forms.Button()
        Me.btnCADatabase = New System.Windows.Forms.Button()
        Me.txtMXDatabase = New System.Windows.Forms.TextBox()
        Me.txtCADatabase = New System.Windows.Forms.TextBox()
        Me.btnUSDatabase = New System.Windows.Forms.Button()
        Me.txtUSDatabase = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRadius = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtOutputFile = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblFontColor = New System.Windows.Forms.Label()
        Me.btnFontColor = New System.Windows.Forms.Button()
        Me.txtFontColor = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblAlternateColor = New System.Windows.Forms.Label()
        Me.lblRowColor = New System.Windows.Forms.Label()
        Me.lblHeaderColor = New System.Windows.Forms.Label()
        Me.lblHeaderFontColor = New System.Windows.Forms.Label()
        Me.btnAlternateColor = New System.Windows.Forms.Button()
        Me.btnRowColor = New System.Windows.Forms.Button()
        Me.btnHeaderColor = New System.Windows.Forms.Button()
        Me.btnHeaderFontColor = New System.Windows.Forms.Button()
        Me.txtAlternateColor = New System.Windows.Forms.TextBox()
        Me.txtRowColor = New System.Windows.Forms.TextBox()
        Me.txtHeaderColor = New System.Windows.Forms.TextBox()
        Me.txtHeaderFontColor = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnUSResultDown = New System.Windows.Forms.Button()
        Me.btnUSResultUp = New System.Windows.Forms.Button()
        Me.btnUSResultLeft = New System.Windows.Forms.Button()
        Me.btnUSResultRight = New System.Windows.Forms.Button()
        Me.lstUSResult2 = New System.Windows.Forms.ListBox()
        Me.lstUSResult1 = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnUSConditionDown = New System.Windows.Forms.Button()
        Me.btnUSConditionUp = New System.Windows.Forms.Button()
        Me.btnUSConditionLeft = New System.Windows.Forms.Button()
        Me.btnUSConditionRight = New System.Windows.Forms.Button()
        Me.lstUSCondition2 = New System.Windows.Forms.ListBox()
        Me.lstUSCondition1 = New System.Windows.Forms.ListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnCAResultDown = New System.Windows.Forms.Button()
        Me.btnCAResultUp = New System.Windows.Forms.Button()
        Me.btnCAResultLeft = New System.Windows.Forms.Button()
        Me.btnCAResultRight = New System.Windows.Forms.Button()
        Me.lstCAResult2 = New System.Windows.Forms.ListBox()
        Me.lstCAResult1 = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnCAConditionDown = New System.Windows.Forms.Button()
        Me.btnCAConditionUp = New System.Windows.Forms.Button()
        Me.btnCAConditionLeft = New System.Windows.Forms.Button()
        Me.btnCAConditionRight = New System.Windows.Forms.Button()
        Me.lstCACondition2 = New System.Windows.Forms.ListBox()
        Me.lstCACondition1 = New System.Windows.Forms.ListBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnMXResultDown = New System.Windows.Forms.Button()
        Me.btnMXResultUp = New System.Windows.Forms.Button()
        Me.btnMXResultLeft = New System.Windows.Forms.Button()
        Me.btnMXResultRight = New System.Windows.Forms.Button()
        Me.lstMXResult2 = New System.Windows.Forms.ListBox()
        Me.lstMXResult1 = New System.Windows.Forms.ListBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnMXConditionDown = New System.Windows.Forms.Button()
        Me.btnMXConditionUp = New System.Windows.Forms.Button()
        Me.btnMXConditionLeft = New System.Windows.Forms.Button()
        Me.btnMXConditionRight = New System.Windows.Forms.Button()
        Me.lstMXCondition2 = New System.Windows.Forms.ListBox()
        Me.lstMXCondition1 = New System.Windows.Forms.ListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.dgSL = New System.Windows.Forms.DataGrid()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnSLImport = New System.Windows.Forms.Button()
        Me.btnSLImportFile = New System.Windows.Forms.Button()
        Me.txtSLImportFile = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.dgSL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(576, 328)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(568, 302)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnSLDatabase)
        Me.GroupBox9.Controls.Add(Me.txtSLDatabase)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.btnOutputFile)
        Me.GroupBox9.Controls.Add(Me.btnMXDatabase)
        Me.GroupBox9.Controls.Add(Me.btnCADatabase)
        Me.GroupBox9.Controls.Add(Me.txtMXDatabase)
        Me.GroupBox9.Controls.Add(Me.txtCADatabase)
        Me.GroupBox9.Controls.Add(Me.btnUSDatabase)
        Me.GroupBox9.Controls.Add(Me.txtUSDatabase)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.txtRadius)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.txtOutputFile)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(552, 176)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Default Value"
        '
        'btnSLDatabase
        '
        Me.btnSLDatabase.Location = New System.Drawing.Point(472, 96)
        Me.btnSLDatabase.Name = "btnSLDatabase"
        Me.btnSLDatabase.Size = New System.Drawing.Size(64, 23)
        Me.btnSLDatabase.TabIndex = 41
        Me.btnSLDatabase.Text = "Browse"
        '
        'txtSLDatabase
        '
        Me.txtSLDatabase.Location = New System.Drawing.Point(112, 96)
        Me.txtSLDatabase.Name = "txtSLDatabase"
        Me.txtSLDatabase.Size = New System.Drawing.Size(352, 20)
        Me.txtSLDatabase.TabIndex = 40
        Me.txtSLDatabase.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Store Locator Path"
        '
        'btnOutputFile
        '
        Me.btnOutputFile.Location = New System.Drawing.Point(472, 120)
        Me.btnOutputFile.Name = "btnOutputFile"
        Me.btnOutputFile.Size = New System.Drawing.Size(64, 23)
        Me.btnOutputFile.TabIndex = 38
        Me.btnOutputFile.Text = "Browse"
        '
        'btnMXDatabase
        '
        Me.btnMXDatabase.Location = New System.Drawing.Point(472, 72)
        Me.btnMXDatabase.Name = "btnMXDatabase"
        Me.btnMXDatabase.Size = New System.Drawing.Size(64, 23)
        Me.btnMXDatabase.TabIndex = 37
        Me.btnMXDatabase.Text = "Browse"
        '
        'btnCADatabase
        '
        Me.btnCADatabase.Location = New System.Drawing.Point(472, 48)
        Me.btnCADatabase.Name = "btnCADatabase"
        Me.btnCADatabase.Size = New System.Drawing.Size(64, 23)
        Me.btnCADatabase.TabIndex = 36
        Me.btnCADatabase.Text = "Browse"
        '
        'txtMXDatabase
        '
        Me.txtMXDatabase.Location = New System.Drawing.Point(112, 72)
        Me.txtMXDatabase.Name = "txtMXDatabase"
        Me.txtMXDatabase.Size = New System.Drawing.Size(352, 20)
        Me.txtMXDatabase.TabIndex = 35
        Me.txtMXDatabase.Text = ""
        '
        'txtCADatabase
        '
        Me.txtCADatabase.Location = New System.Drawing.Point(112, 48)
        Me.txtCADatabase.Name = "txtCADatabase"
        Me.txtCADatabase.Size = New System.Drawing.Size(352, 20)
        Me.txtCADatabase.TabIndex = 33
        Me.txtCADatabase.Text = ""
        '
        'btnUSDatabase
        '
        Me.btnUSDatabase.Location = New System.Drawing.Point(472, 24)
        Me.btnUSDatabase.Name = "btnUSDatabase"
        Me.btnUSDatabase.Size = New System.Drawing.Size(64, 23)
        Me.btnUSDatabase.TabIndex = 32
        Me.btnUSDatabase.Text = "Browse"
        '
        'txtUSDatabase
        '
        Me.txtUSDatabase.Location = New System.Drawing.Point(112, 24)
        Me.txtUSDatabase.Name = "txtUSDatabase"
        Me.txtUSDatabase.Size = New System.Drawing.Size(352, 20)
        Me.txtUSDatabase.TabIndex = 31
        Me.txtUSDatabase.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "MX Database Path"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "CA Database Path"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "US Database Path"
        '
        'txtRadius
        '
        Me.txtRadius.Location = New System.Drawing.Point(112, 144)
        Me.txtRadius.Name = "txtRadius"
        Me.txtRadius.TabIndex = 27
        Me.txtRadius.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Radius"
        '
        'txtOutputFile
        '
        Me.txtOutputFile.Location = New System.Drawing.Point(112, 120)
        Me.txtOutputFile.Name = "txtOutputFile"
        Me.txtOutputFile.Size = New System.Drawing.Size(352, 20)
        Me.txtOutputFile.TabIndex = 4
        Me.txtOutputFile.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Output File Path"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblFontColor)
        Me.GroupBox8.Controls.Add(Me.btnFontColor)
        Me.GroupBox8.Controls.Add(Me.txtFontColor)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.lblAlternateColor)
        Me.GroupBox8.Controls.Add(Me.lblRowColor)
        Me.GroupBox8.Controls.Add(Me.lblHeaderColor)
        Me.GroupBox8.Controls.Add(Me.lblHeaderFontColor)
        Me.GroupBox8.Controls.Add(Me.btnAlternateColor)
        Me.GroupBox8.Controls.Add(Me.btnRowColor)
        Me.GroupBox8.Controls.Add(Me.btnHeaderColor)
        Me.GroupBox8.Controls.Add(Me.btnHeaderFontColor)
        Me.GroupBox8.Controls.Add(Me.txtAlternateColor)
        Me.GroupBox8.Controls.Add(Me.txtRowColor)
        Me.GroupBox8.Controls.Add(Me.txtHeaderColor)
        Me.GroupBox8.Controls.Add(Me.txtHeaderFontColor)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(552, 104)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Result Style"
        '
        'lblFontColor
        '
        Me.lblFontColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFontColor.Location = New System.Drawing.Point(112, 76)
        Me.lblFontColor.Name = "lblFontColor"
        Me.lblFontColor.Size = New System.Drawing.Size(100, 16)
        Me.lblFontColor.TabIndex = 32
        '
        'btnFontColor
        '
        Me.btnFontColor.Location = New System.Drawing.Point(216, 72)
        Me.btnFontColor.Name = "btnFontColor"
        Me.btnFontColor.Size = New System.Drawing.Size(24, 23)
        Me.btnFontColor.TabIndex = 31
        Me.btnFontColor.Text = "..."
        '
        'txtFontColor
        '
        Me.txtFontColor.Location = New System.Drawing.Point(248, 72)
        Me.txtFontColor.Name = "txtFontColor"
        Me.txtFontColor.Size = New System.Drawing.Size(16, 20)
        Me.txtFontColor.TabIndex = 30
        Me.txtFontColor.Text = ""
        Me.txtFontColor.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Font Color"
        '
        'lblAlternateColor
        '
        Me.lblAlternateColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlternateColor.Location = New System.Drawing.Point(408, 52)
        Me.lblAlternateColor.Name = "lblAlternateColor"
        Me.lblAlternateColor.Size = New System.Drawing.Size(100, 16)
        Me.lblAlternateColor.TabIndex = 28
        '
        'lblRowColor
        '
        Me.lblRowColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRowColor.Location = New System.Drawing.Point(408, 28)
        Me.lblRowColor.Name = "lblRowColor"
        Me.lblRowColor.Size = New System.Drawing.Size(100, 16)
        Me.lblRowColor.TabIndex = 27
        '
        'lblHeaderColor
        '
        Me.lblHeaderColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderColor.Location = New System.Drawing.Point(112, 52)
        Me.lblHeaderColor.Name = "lblHeaderColor"
        Me.lblHeaderColor.Size = New System.Drawing.Size(100, 16)
        Me.lblHeaderColor.TabIndex = 26
        '
        'lblHeaderFontColor
        '
        Me.lblHeaderFontColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeaderFontColor.Location = New System.Drawing.Point(112, 28)
        Me.lblHeaderFontColor.Name = "lblHeaderFontColor"
        Me.lblHeaderFontColor.Size = New System.Drawing.Size(100, 16)
        Me.lblHeaderFontColor.TabIndex = 25
        '
        'btnAlternateColor
        '
        Me.btnAlternateColor.Location = New System.Drawing.Point(512, 48)
        Me.btnAlternateColor.Name = "btnAlternateColor"
        Me.btnAlternateColor.Size = New System.Drawing.Size(24, 23)
        Me.btnAlternateColor.TabIndex = 24
        Me.btnAlternateColor.Text = "..."
        '
        'btnRowColor
        '
        Me.btnRowColor.Location = New System.Drawing.Point(512, 24)
        Me.btnRowColor.Name = "btnRowColor"
        Me.btnRowColor.Size = New System.Drawing.Size(24, 23)
        Me.btnRowColor.TabIndex = 23
        Me.btnRowColor.Text = "..."
        '
        'btnHeaderColor
        '
        Me.btnHeaderColor.Location = New System.Drawing.Point(216, 48)
        Me.btnHeaderColor.Name = "btnHeaderColor"
        Me.btnHeaderColor.Size = New System.Drawing.Size(24, 23)
        Me.btnHeaderColor.TabIndex = 22
        Me.btnHeaderColor.Text = "..."
        '
        'btnHeaderFontColor
        '
        Me.btnHeaderFontColor.Location = New System.Drawing.Point(216, 24)
        Me.btnHeaderFontColor.Name = "btnHeaderFontColor"
        Me.btnHeaderFontColor.Size = New System.Drawing.Size(24, 23)
        Me.btnHeaderFontColor.TabIndex = 21
        Me.btnHeaderFontColor.Text = "..."
        '
        'txtAlternateColor
        '
        Me.txtAlternateColor.Location = New System.Drawing.Point(280, 48)
        Me.txtAlternateColor.Name = "txtAlternateColor"
        Me.txtAlternateColor.Size = New System.Drawing.Size(16, 20)
        Me.txtAlternateColor.TabIndex = 20
        Me.txtAlternateColor.Text = ""
        Me.txtAlternateColor.Visible = False
        '
        'txtRowColor
        '
        Me.txtRowColor.Location = New System.Drawing.Point(280, 24)
        Me.txtRowColor.Name = "txtRowColor"
        Me.txtRowColor.Size = New System.Drawing.Size(16, 20)
        Me.txtRowColor.TabIndex = 19
        Me.txtRowColor.Text = ""
        Me.txtRowColor.Visible = False
        '
        'txtHeaderColor
        '
        Me.txtHeaderColor.Location = New System.Drawing.Point(248, 48)
        Me.txtHeaderColor.Name = "txtHeaderColor"
        Me.txtHeaderColor.Size = New System.Drawing.Size(16, 20)
        Me.txtHeaderColor.TabIndex = 18
        Me.txtHeaderColor.Text = ""
        Me.txtHeaderColor.Visible = False
        '
        'txtHeaderFontColor
        '
        Me.txtHeaderFontColor.Location = New System.Drawing.Point(248, 24)
        Me.txtHeaderFontColor.Name = "txtHeaderFontColor"
        Me.txtHeaderFontColor.Size = New System.Drawing.Size(16, 20)
        Me.txtHeaderFontColor.TabIndex = 17
        Me.txtHeaderFontColor.Text = ""
        Me.txtHeaderFontColor.Visible = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(304, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Alternate Color"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(304, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Row Color"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Header Color"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Header Font Color"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(568, 302)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "US Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnUSResultDown)
        Me.GroupBox2.Controls.Add(Me.btnUSResultUp)
        Me.GroupBox2.Controls.Add(Me.btnUSResultLeft)
        Me.GroupBox2.Controls.Add(Me.btnUSResultRight)
        Me.GroupBox2.Controls.Add(Me.lstUSResult2)
        Me.GroupBox2.Controls.Add(Me.lstUSResult1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(552, 144)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Result"
        '
        'btnUSResultDown
        '
        Me.btnUSResultDown.Location = New System.Drawing.Point(496, 80)
        Me.btnUSResultDown.Name = "btnUSResultDown"
        Me.btnUSResultDown.Size = New System.Drawing.Size(48, 23)
        Me.btnUSResultDown.TabIndex = 5
        Me.btnUSResultDown.Text = "Down"
        '
        'btnUSResultUp
        '
        Me.btnUSResultUp.Location = New System.Drawing.Point(496, 48)
        Me.btnUSResultUp.Name = "btnUSResultUp"
        Me.btnUSResultUp.Size = New System.Drawing.Size(48, 23)
        Me.btnUSResultUp.TabIndex = 4
        Me.btnUSResultUp.Text = "Up"
        '
        'btnUSResultLeft
        '
        Me.btnUSResultLeft.Location = New System.Drawing.Point(232, 80)
        Me.btnUSResultLeft.Name = "btnUSResultLeft"
        Me.btnUSResultLeft.Size = New System.Drawing.Size(32, 23)
        Me.btnUSResultLeft.TabIndex = 3
        Me.btnUSResultLeft.Text = "<<"
        '
        'btnUSResultRight
        '
        Me.btnUSResultRight.Location = New System.Drawing.Point(232, 48)
        Me.btnUSResultRight.Name = "btnUSResultRight"
        Me.btnUSResultRight.Size = New System.Drawing.Size(32, 23)
        Me.btnUSResultRight.TabIndex = 2
        Me.btnUSResultRight.Text = ">>"
        '
        'lstUSResult2
        '
        Me.lstUSResult2.Location = New System.Drawing.Point(272, 24)
        Me.lstUSResult2.Name = "lstUSResult2"
        Me.lstUSResult2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstUSResult2.Size = New System.Drawing.Size(216, 108)
        Me.lstUSResult2.TabIndex = 1
        '
        'lstUSResult1
        '
        Me.lstUSResult1.Location = New System.Drawing.Point(8, 24)
        Me.lstUSResult1.Name = "lstUSResult1"
        Me.lstUSResult1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstUSResult1.Size = New System.Drawing.Size(216, 108)
        Me.lstUSResult1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnUSConditionDown)
        Me.GroupBox1.Controls.Add(Me.btnUSConditionUp)
        Me.GroupBox1.Controls.Add(Me.btnUSConditionLeft)
        Me.GroupBox1.Controls.Add(Me.btnUSConditionRight)
        Me.GroupBox1.Controls.Add(Me.lstUSCondition2)
        Me.GroupBox1.Controls.Add(Me.lstUSCondition1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 144)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lookup Condition"
        '
        'btnUSConditionDown
        '
        Me.btnUSConditionDown.Location = New System.Drawing.Point(496, 80)
        Me.btnUSConditionDown.Name = "btnUSConditionDown"
        Me.btnUSConditionDown.Size = New System.Drawing.Size(48, 23)
        Me.btnUSConditionDown.TabIndex = 5
        Me.btnUSConditionDown.Text = "Down"
        '
        'btnUSConditionUp
        '
        Me.btnUSConditionUp.Location = New System.Drawing.Point(496, 48)
        Me.btnUSConditionUp.Name = "btnUSConditionUp"
        Me.btnUSConditionUp.Size = New System.Drawing.Size(48, 23)
        Me.btnUSConditionUp.TabIndex = 4
        Me.btnUSConditionUp.Text = "Up"
        '
        'btnUSConditionLeft
        '
        Me.btnUSConditionLeft.Location = New System.Drawing.Point(232, 80)
        Me.btnUSConditionLeft.Name = "btnUSConditionLeft"
        Me.btnUSConditionLeft.Size = New System.Drawing.Size(32, 23)
        Me.btnUSConditionLeft.TabIndex = 3
        Me.btnUSConditionLeft.Text = "<<"
        '
        'btnUSConditionRight
        '
        Me.btnUSConditionRight.Location = New System.Drawing.Point(232, 48)
        Me.btnUSConditionRight.Name = "btnUSConditionRight"
        Me.btnUSConditionRight.Size = New System.Drawing.Size(32, 23)
        Me.btnUSConditionRight.TabIndex = 2
        Me.btnUSConditionRight.Text = ">>"
        '
        'lstUSCondition2
        '
        Me.lstUSCondition2.Location = New System.Drawing.Point(272, 24)
        Me.lstUSCondition2.Name = "lstUSCondition2"
        Me.lstUSCondition2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstUSCondition2.Size = New System.Drawing.Size(216, 108)
        Me.lstUSCondition2.TabIndex = 1
        '
        'lstUSCondition1
        '
        Me.lstUSCondition1.Location = New System.Drawing.Point(8, 24)
        Me.lstUSCondition1.Name = "lstUSCondition1"
        Me.lstUSCondition1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstUSCondition1.Size = New System.Drawing.Size(216, 108)
        Me.lstUSCondition1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(568, 302)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "CA Settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnCAResultDown)
        Me.GroupBox4.Controls.Add(Me.btnCAResultUp)
        Me.GroupBox4.Controls.Add(Me.btnCAResultLeft)
        Me.GroupBox4.Controls.Add(Me.btnCAResultRight)
        Me.GroupBox4.Controls.Add(Me.lstCAResult2)
        Me.GroupBox4.Controls.Add(Me.lstCAResult1)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(552, 144)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Result"
        '
        'btnCAResultDown
        '
        Me.btnCAResultDown.Location = New System.Drawing.Point(496, 80)
        Me.btnCAResultDown.Name = "btnCAResultDown"
        Me.btnCAResultDown.Size = New System.Drawing.Size(48, 23)
        Me.btnCAResultDown.TabIndex = 5
        Me.btnCAResultDown.Text = "Down"
        '
        'btnCAResultUp
        '
        Me.btnCAResultUp.Location = New System.Drawing.Point(496, 48)
        Me.btnCAResultUp.Name = "btnCAResultUp"
        Me.btnCAResultUp.Size = New System.Drawing.Size(48, 23)
        Me.btnCAResultUp.TabIndex = 4
        Me.btnCAResultUp.Text = "Up"
        '
        'btnCAResultLeft
        '
        Me.btnCAResultLeft.Location = New System.Drawing.Point(232, 80)
        Me.btnCAResultLeft.Name = "btnCAResultLeft"
        Me.btnCAResultLeft.Size = New System.Drawing.Size(32, 23)
        Me.btnCAResultLeft.TabIndex = 3
        Me.btnCAResultLeft.Text = "<<"
        '
        'btnCAResultRight
        '
        Me.btnCAResultRight.Location = New System.Drawing.Point(232, 48)
        Me.btnCAResultRight.Name = "btnCAResultRight"
        Me.btnCAResultRight.Size = New System.Drawing.Size(32, 23)
        Me.btnCAResultRight.TabIndex = 2
        Me.btnCAResultRight.Text = ">>"
        '
        'lstCAResult2
        '
        Me.lstCAResult2.Location = New System.Drawing.Point(272, 24)
        Me.lstCAResult2.Name = "lstCAResult2"
        Me.lstCAResult2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCAResult2.Size = New System.Drawing.Size(216, 108)
        Me.lstCAResult2.TabIndex = 1
        '
        'lstCAResult1
        '
        Me.lstCAResult1.Location = New System.Drawing.Point(8, 24)
        Me.lstCAResult1.Name = "lstCAResult1"
        Me.lstCAResult1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCAResult1.Size = New System.Drawing.Size(216, _
                                                      108)
        Me.lstCAResult1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnCAConditionDown)
        Me.GroupBox5.Controls.Add(Me.btnCAConditionUp)
        Me.GroupBox5.Controls.Add(Me.btnCAConditionLeft)
        Me.GroupBox5.Controls.Add(Me.btnCAConditionRight)
        Me.GroupBox5.Controls.Add(Me.lstCACondition2)
        Me.GroupBox5.Controls.Add(Me.lstCACondition1)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(552, 144)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Lookup Condition"
        '
        'btnCAConditionDown
        '
        Me.btnCAConditionDown.Location = New System.Drawing.Point(496, 80)
        Me.btnCAConditionDown.Name = "btnCAConditionDown"
        Me.btnCAConditionDown.Size = New System.Drawing.Size(48, 23)
        Me.btnCAConditionDown.TabIndex = 5
        Me.btnCAConditionDown.Text = "Down"
        '
        'btnCAConditionUp
        '
        Me.btnCAConditionUp.Location = New System.Drawing.Point(496, 48)
        Me.btnCAConditionUp.Name = "btnCAConditionUp"
        Me.btnCAConditionUp.Size = New System.Drawing.Size(48, 23)
        Me.btnCAConditionUp.TabIndex = 4
        Me.btnCAConditionUp.Text = "Up"
        '
        'btnCAConditionLeft
        '
        Me.btnCAConditionLeft.Location = New System.Drawing.Point(232, 80)
        Me.btnCAConditionLeft.Name = "btnCAConditionLeft"
        Me.btnCAConditionLeft.Size = New System.Drawing.Size(32, 23)
        Me.btnCAConditionLeft.TabIndex = 3
        Me.btnCAConditionLeft.Text = "<<"
        '
        'btnCAConditionRight
        '
        Me.btnCAConditionRight.Location = New System.Drawing.Point(232, 48)
        Me.btnCAConditionRight.Name = "btnCAConditionRight"
        Me.btnCAConditionRight.Size = New System.Drawing.Size(32, 23)
        Me.btnCAConditionRight.TabIndex = 2
        Me.btnCAConditionRight.Text = ">>"
        '
        'lstCACondition2
        '
        Me.lstCACondition2.Location = New System.Drawing.Point(272, 24)
        Me.lstCACondition2.Name = "lstCACondition2"
        Me.lstCACondition2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCACondition2.Size = New System.Drawing.Size(216, 108)
        Me.lstCACondition2.TabIndex = 1
        '
        'lstCACondition1
        '
        Me.lstCACondition1.Location = New System.Drawing.Point(8, 24)
        Me.lstCACondition1.Name = "lstCACondition1"
        Me.lstCACondition1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstCACondition1.Size = New System.Drawing.Size(216, _
                                                      108)
        Me.lstCACondition1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(568, 302)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "MX Settings"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnMXResultDown)
        Me.GroupBox6.Controls.Add(Me.btnMXResultUp)
        Me.GroupBox6.Controls.Add(Me.btnMXResultLeft)
        Me.GroupBox6.Controls.Add(Me.btnMXResultRight)
        Me.GroupBox6.Controls.Add(Me.lstMXResult2)
        Me.GroupBox6.Controls.Add(Me.lstMXResult1)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(552, 144)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Result"
        '
        'btnMXResultDown
        '
        Me.btnMXResultDown.Location = New System.Drawing.Point(496, 80)
        Me.btnMXResultDown.Name = "btnMXResultDown"
        Me.btnMXResultDown.Size = New System.Drawing.Size(48, 23)
        Me.btnMXResultDown.TabIndex = 5
        Me.btnMXResultDown.Text = "Down"
        '
        'btnMXResultUp
        '
        Me.btnMXResultUp.Location = New System.Drawing.Point(496, 48)
        Me.btnMXResultUp.Name = "btnMXResultUp"
        Me.btnMXResultUp.Size = New System.Drawing.Size(48, 23)
        Me.btnMXResultUp.TabIndex = 4
        Me.btnMXResultUp.Text = "Up"
        '
        'btnMXResultLeft
        '
        Me.btnMXResultLeft.Location = New System.Drawing.Point(232, 80)
        Me.btnMXResultLeft.Name = "btnMXResultLeft"
        Me.btnMXResultLeft.Size = New System.Drawing.Size(32, 23)
        Me.btnMXResultLeft.TabIndex = 3
        Me.btnMXResultLeft.Text = "<<"
        '
        'btnMXResultRight
        '
        Me.btnMXResultRight.Location = New System.Drawing.Point(232, 48)
        Me.btnMXResultRight.Name = "btnMXResultRight"
        Me.btnMXResultRight.Size = New System.Drawing.Size(32, 23)
        Me.btnMXResultRight.TabIndex = 2
        Me.btnMXResultRight.Text = ">>"
        '
        'lstMXResult2
        '
        Me.lstMXResult2.Location = New System.Drawing.Point(272, 24)
        Me.lstMXResult2.Name = "lstMXResult2"
        Me.lstMXResult2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstMXResult2.Size = New System.Drawing.Size(216, 108)
        Me.lstMXResult2.TabIndex = 1
        '
        'lstMXResult1
        '
        Me.lstMXResult1.Location = New System.Drawing.Point(8, 24)
        Me.lstMXResult1.Name = "lstMXResult1"
        Me.lstMXResult1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstMXResult1.Size = New System.Drawing.Size(216, 108)
        Me.lstMXResult1.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnMXConditionDown)
        Me.GroupBox7.Controls.Add(Me.btnMXConditionUp)
        Me.GroupBox7.Controls.Add(Me.btnMXConditionLeft)
        Me.GroupBox7.Controls.Add(Me.btnMXConditionRight)
        Me.GroupBox7.Controls.Add(Me.lstMXCondition2)
        Me.GroupBox7.Controls.Add(Me.lstMXCondition1)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(552, 144)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Lookup Condition"
        '
        'btnMXConditionDown
        '
        Me.btnMXConditionDown.Location = New System.Drawing.Point(496, 80)
        Me.btnMXConditionDown.Name = "btnMXConditionDown"
        Me.btnMXConditionDown.Size = New System.Drawing.Size(48, 23)
        Me.btnMXConditionDown.TabIndex = 5
        Me.btnMXConditionDown.Text = "Down"
        '
        'btnMXConditionUp
        '
        Me.btnMXConditionUp.Location = New System.Drawing.Point(496, 48)
        Me.btnMXConditionUp.Name = "btnMXConditionUp"
        Me.btnMXConditionUp.Size = New System.Drawing.Size(48, 23)
        Me.btnMXConditionUp.TabIndex = 4
        Me.btnMXConditionUp.Text = "Up"
        '
        'btnMXConditionLeft
        '
        Me.btnMXConditionLeft.Location = New System.Drawing.Point(232, 80)
        Me.btnMXConditionLeft.Name = "btnMXConditionLeft"
        Me.btnMXConditionLeft.Size = New System.Drawing.Size(32, 23)
        Me.btnMXConditionLeft.TabIndex = 3
        Me.btnMXConditionLeft.Text = "<<"
        '
        'btnMXConditionRight
        '
        Me.btnMXConditionRight.Location = New System.Drawing.Point(232, 48)
        Me.btnMXConditionRight.Name = "btnMXConditionRight"
        Me.btnMXConditionRight.Size = New System.Drawing.Size(32, 23)
        Me.btnMXConditionRight.TabIndex = 2
        Me.btnMXConditionRight.Text = ">>"
        '
        'lstMXCondition2
        '
        Me.lstMXCondition2.Location = New System.Drawing.Point(272, 24)
        Me.lstMXCondition2.Name = "lstMXCondition2"
        Me.lstMXCondition2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstMXCondition2.Size = New System.Drawing.Size(216, 108)
        Me.lstMXCondition2.TabIndex = 1
        '
        'lstMXCondition1
        '
        Me.lstMXCondition1.Location = New System.Drawing.Point(8, 24)
        Me.lstMXCondition1.Name = "lstMXCondition1"
        Me.lstMXCondition1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstMXCondition1.Size = New System.Drawing.Size(216, 108)
        Me.lstMXCondition1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(568, 302)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Store Locator"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.dgSL)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(552, 168)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Store"
        '
        'dgSL
        '
        Me.dgSL.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.dgSL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSL.BackgroundColor = System.Drawing.Color.LightGray
        Me.dgSL.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgSL.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgSL.CaptionVisible = False
        Me.dgSL.DataMember = ""
        Me.dgSL.FlatMode = True
        Me.dgSL.Font = New System.Drawing.Font("Tahoma", 8!)
        Me.dgSL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgSL.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgSL.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgSL.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgSL.HeaderFont = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.dgSL.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgSL.LinkColor = System.Drawing.Color.Teal
        Me.dgSL.Location = New System.Drawing.Point(8, 16)
        Me.dgSL.Name = "dgSL"
        Me.dgSL.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgSL.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgSL.ReadOnly = True
        Me.dgSL.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgSL.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgSL.Size = New System.Drawing.Size(536, 144)
        Me.dgSL.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.btnSLImport)
        Me.GroupBox3.Controls.Add(Me.btnSLImportFile)
        Me.GroupBox3.Controls.Add(Me.txtSLImportFile)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(552, 120)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Import"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(8, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(472, 40)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "* The format of TAB separated text file is ZIPCode, Name, Address1, Address2, Ci" & _
        "ty, State, Country, Tel No, Fax No, Email, Web Site, Custom1, Custom 2, Custom3," & _
        " Custom 4, Custom 5, Hidden and Prefferal"
        '
        'btnSLImport
        '
        Me.btnSLImport.Location = New System.Drawing.Point(488, 40)
        Me.btnSLImport.Name = "btnSLImport"
        Me.btnSLImport.Size = New System.Drawing.Size(56, 23)
        Me.btnSLImport.TabIndex = 3
        Me.btnSLImport.Text = "&Import"
        '
        'btnSLImportFile
        '
        Me.btnSLImportFile.Location = New System.Drawing.Point(488, 16)
        Me.btnSLImportFile.Name = "btnSLImportFile"
        Me.btnSLImportFile.Size = New System.Drawing.Size(56, 23)
        Me.btnSLImportFile.TabIndex = 2
        Me.btnSLImportFile.Text = "Browse"
        '
        'txtSLImportFile
        '
        Me.txtSLImportFile.Location = New System.Drawing.Point(144, 16)
        Me.txtSLImportFile.Name = "txtSLImportFile"
        Me.txtSLImportFile.Size = New System.Drawing.Size(336, 20)
        Me.txtSLImportFile.TabIndex = 1
        Me.txtSLImportFile.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Store Locator Import File"
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(8, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(472, 32)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "* It is extremely important that your import file follows the guidelines of our I" & _
        "mport File Format. The format is a 'TAB' separated TXT file."
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(512, 344)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "&Close"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(432, 344)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "&Save"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.SolidColorOnly = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Microsoft Access (*.mdb)|*.mdb"
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "XML (*.xml)|*.xml"
        Me.OpenFileDialog2.RestoreDirectory = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text (*.txt)|*.txt|CSV (*.csv)|*.csv|XML (*.xml)|*.xml"
        Me.SaveFileDialog1.RestoreDirectory = True
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "Text (*.txt)|*.txt|CSV (*.csv)|*.csv|All files (*.*)|*.*"
        Me.OpenFileDialog3.RestoreDirectory = True
        '
        'frmSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 376)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.dgSL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
