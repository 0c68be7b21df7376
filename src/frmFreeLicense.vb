Imports System.Text.RegularExpressions

Partial Public Class frmFreeLicense
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the designer setup runs here; the country list is filled later by the Load handler.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' AddUser uses this helper's httpPOST to send the registration and read back the reply text.
    ''' </summary>
    Private HexaDB As New WellaTro.HexaDB

    ''' <summary>
    ''' Filling the country list on Load gives ddlCountry its items before Verify reads its
    ''' SelectedValue.
    ''' </summary>
    Private Sub frmFreeLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call BindCountry()
    End Sub

    Private Sub BindCountry()
        ' The combo box is handed to [Global].getCountry, and whatever it returns is stored back
        ' in ddlCountry, so the rest of the form reads the returned control.
        ddlCountry = [Global].getCountry(ddlCountry)
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' The caption doubles as a busy flag: while it reads "Please wait..." further clicks do
        ' nothing. Every path out restores "Submit", because AddUser catches its own exceptions.
        If btnSubmit.Text = "Submit" Then
            btnSubmit.Text = "Please wait..."
            If Verify() = False Then
                btnSubmit.Text = "Submit"
                Exit Sub
            End If
            Call AddUser()
            btnSubmit.Text = "Submit"
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, showing one message and returning
    ''' False. Address, postal code, city, state, phone, fax and company are not checked here.
    ''' </summary>
    Private Function Verify() As Boolean
        If txtEmail.Text = "" Or txtPassword.Text = "" Or txtConfirmPassword.Text = "" Or txtName.Text = "" Then
            MsgBox("Please fill in all required field.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")
            Return False
        End If

        '//verify email
        Dim emailMatch As Match = Regex.Match(txtEmail.Text, "\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*")

        If Not emailMatch.Success Then
            MsgBox("Invaild email address.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")
            Return False
        End If
        emailMatch = Nothing

        ' The two boxes are compared exactly as typed.
        If txtPassword.Text <> txtConfirmPassword.Text Then
            MsgBox("Mismatch password. Please re-enter ur password.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")
            Return False
        End If

        If ddlCountry.SelectedValue = "" Then
            MsgBox("Please select your country.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")
            Return False
        End If

        If chkTermsOfUse.Checked = False Then
            MsgBox("Please review and agree with SymeZa Terms of Use in order to complete the membership registration.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a form-encoded body of key=value pairs joined by "&amp;". Each value is trimmed and
    ''' escaped with Uri.EscapeDataString so spaces or "&amp;" inside a field cannot split a pair,
    ''' e.g. name "A &amp; B" is sent as "A%20%26%20B".
    ''' </summary>
    Private Sub AddUser()
        Try
            Dim RegisResult As String

            Dim RegisMessage As String = "email=" & Uri.EscapeDataString(txtEmail.Text.Trim)
            RegisMessage &= "&pass=" & Uri.EscapeDataString(txtPassword.Text.Trim)
            RegisMessage &= "&name=" & Uri.EscapeDataString(txtName.Text.Trim)
            RegisMessage &= "&add1=" & Uri.EscapeDataString(txtAddress1.Text.Trim)
            RegisMessage &= "&add2=" & Uri.EscapeDataString(txtAddress2.Text.Trim)
            RegisMessage &= "&post=" & Uri.EscapeDataString(txtPostalCode.Text.Trim)
            RegisMessage &= "&city=" & Uri.EscapeDataString(txtCity.Text.Trim)
            RegisMessage &= "&state=" & Uri.EscapeDataString(txtState.Text.Trim)
            RegisMessage &= "&country=" & Uri.EscapeDataString(Convert.ToString(ddlCountry.SelectedValue))
            RegisMessage &= "&tel=" & Uri.EscapeDataString(txtTelNo.Text.Trim)
            RegisMessage &= "&fax=" & Uri.EscapeDataString(txtFaxNo.Text.Trim)
            RegisMessage &= "&comp=" & Uri.EscapeDataString(txtCompanyName.Text.Trim)
            ' The type and pid values are fixed and go out with every request.
            RegisMessage &= "&type=trial" '//trial, full
            RegisMessage &= "&pid=6" '//6=IxvaRio

            RegisResult = HexaDB.httpPOST("http://www.symeza.example/remoteregister.aspx", RegisMessage, New System.Net.CookieContainer)

            ' The reply is matched as an exact string. Three known codes get their own message,
            ' and any other text is shown as is. Only SUCCESS closes the form, so the user can
            ' correct the fields and retry.
            If RegisResult = "SUCCESS" Then
                MsgBox("Please check your email to get free license key.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "IxvaRio Message")
                Me.Close()

            ElseIf RegisResult = "FAILED" Then
                MsgBox("Registration failed. Please contact our support.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")

            ElseIf RegisResult = "USEREXIST" Then
                MsgBox("This email already exist. Please use other email address.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")

            Else
                MsgBox(RegisResult, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")

            End If

        Catch ex As Exception
            ' Any exception, network errors included, is shown with the "AddUser-" prefix and
            ' swallowed, so btnSubmit_Click still resets the caption.
            MsgBox("AddUser-" & ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "IxvaRio Message")
        End Try
    End Sub

    Private Sub hplTermsOfUse_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles hplTermsOfUse.LinkClicked
        ' The terms form opens modally with this form as owner, and the reference is dropped once
        ' it closes.
        Dim frm As New frmTermsOfUse
        frm.Owner = Me
        frm.ShowDialog(Me)
        frm = Nothing
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
