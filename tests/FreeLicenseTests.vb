Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' The registration form against the stand-in in stubs/, reached as the HTTP proxy.
''' </summary>
Public Class FreeLicenseTests
    Implements IDisposable

    ''' <summary>
    ''' The box's caption followed by ": ", which Gui.Messages puts in front of each message text it
    ''' collects.
    ''' </summary>
    Private Const Title As String = "IxvaRio Message: "
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test starts its own listener on a free
    ''' loopback port, and Dispose stops it again.
    ''' </summary>
    Private ReadOnly server As TcpListener = RegServer.Start(0)

    Public Sub New()
        ' Every request made through WebRequest now goes to RegServer as its proxy, whatever host
        ' it names.
        UseProxy(CType(server.LocalEndpoint, IPEndPoint).Port)
    End Sub

    ''' <summary>
    ''' Stopping the listener makes AcceptTcpClient throw, which ends RegServer's serving loop;
    ''' clearing the default proxy keeps later tests from sending through a closed port.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    Private Shared Sub UseProxy(ByVal port As Integer)
        ' DefaultWebProxy is process-wide, which is workable only because Gui's assembly attribute
        ' runs the tests one at a time.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port & "/")
    End Sub

    ''' <summary>
    ''' A loopback port where nothing listens.
    ''' </summary>
    Friend Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free port, and stopping the probe right away leaves
        ' nothing listening there.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Private Shared Sub UseDeadProxy()
        ' Connections to that port are refused, so every proxied request fails as it would with no
        ' network.
        UseProxy(FreePort())
    End Sub

    Private Shared Function NewEmail() As String
        ' RegServer's set of registered emails lives for the whole process, so a reused email
        ' would get USEREXIST in a later test; a GUID in N form keeps each one unique.
        Return Guid.NewGuid().ToString("N") & "@example.com"
    End Function

    ''' <summary>
    ''' A shown form with every required field filled, a country chosen and the terms agreed.
    ''' </summary>
    Private Shared Function FilledForm(ByVal email As String) As frmFreeLicense
        Dim frm As New frmFreeLicense
        ' The form is shown first so its country list is loaded before SelectedValue = "MY" has to
        ' match an item.
        frm.Show()
        frm.txtEmail.Text = email
        frm.txtPassword.Text = "pa55word"
        frm.txtConfirmPassword.Text = "pa55word"
        frm.txtName.Text = "Siti Aminah"
        frm.ddlCountry.SelectedValue = "MY"
        frm.chkTermsOfUse.Checked = True
        Return frm
    End Function

    Private Shared Function Submit(ByVal frm As frmFreeLicense) As List(Of String)
        ' PerformClick runs the submit handler on this thread, and each message box it shows is
        ' read and closed by Gui.Messages, so the list holds them in the order shown.
        Return Gui.Messages(AddressOf frm.btnSubmit.PerformClick)
    End Function

    <Fact>
    Public Sub FullRegistrationSucceedsAndSendsTheFields()
        Dim email As String = NewEmail()
        Dim frm As frmFreeLicense = FilledForm(email)
        frm.txtAddress1.Text = "12 Jalan Ampang"
        frm.txtAddress2.Text = "Level 3"
        frm.txtPostalCode.Text = "50450"
        frm.txtCity.Text = "Kuala Lumpur"
        frm.txtState.Text = "WP"
        frm.txtTelNo.Text = "+60 3-1234 5678"
        frm.txtFaxNo.Text = "03-8765"
        frm.txtCompanyName.Text = "Ampang & Co"

        ' The success box followed by disposal shows that the form closes itself once the server
        ' answers SUCCESS.
        Assert.Equal({Title & "Please check your email to get free license key."}, Submit(frm))
        Assert.True(frm.IsDisposed)
        ' Every form field under the name RegServer decodes it to, with the fixed type and pid
        ' values; the & in the company name must arrive encoded, or ParseForm would split it into
        ' two fields.
        Dim sent As New Dictionary(Of String, String) From {
            {"email", email}, {"pass", "pa55word"}, {"name", "Siti Aminah"}, {"add1", "12 Jalan Ampang"},
            {"add2", "Level 3"}, {"post", "50450"}, {"city", "Kuala Lumpur"}, {"state", "WP"}, {"country", "MY"},
            {"tel", "+60 3-1234 5678"}, {"fax", "03-8765"}, {"comp", "Ampang & Co"}, {"type", "trial"}, {"pid", "6"}}
        ' Dictionary equality ignores order but fails on any missing, extra or changed field.
        Assert.Equal(sent, RegServer.LastForm)
    End Sub

    <Fact>
    Public Sub SameEmailAgainIsRefused()
        Dim email As String = NewEmail()
        Submit(FilledForm(email))
        ' RegServer compares emails ignoring case, so the upper-case copy counts as taken and the
        ' form stays open for another address.
        Using frm As frmFreeLicense = FilledForm(email.ToUpperInvariant())
            Assert.Equal({Title & "This email already exist. Please use other email address."}, Submit(frm))
            Assert.False(frm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub NameOfSpacesIsSentEmptyAndFails()
        Using frm As frmFreeLicense = FilledForm(NewEmail())
            ' A name of only spaces reaches the server as an empty string, which RegServer answers
            ' with FAILED.
            frm.txtName.Text = "   "
            Assert.Equal({Title & "Registration failed. Please contact our support."}, Submit(frm))
            Assert.Equal("", RegServer.LastForm("name"))
        End Using
    End Sub

    <Fact>
    Public Sub FormChecksStopTheSubmitWithTheirOwnMessage()
        ' Each entry breaks one field of an otherwise valid form and names the message that check
        ' must show.
        Dim checks As New Dictionary(Of String, Action(Of frmFreeLicense)) From {
            {"Please fill in all required field.", Sub(f) f.txtConfirmPassword.Text = ""},
            {"Invaild email address.", Sub(f) f.txtEmail.Text = "not-an-email"},
            {"Mismatch password. Please re-enter ur password.", Sub(f) f.txtConfirmPassword.Text = "other"},
            {"Please select your country.", Sub(f) f.ddlCountry.SelectedIndex = 0},
            {"Please review and agree with SymeZa Terms of Use in order to complete the membership registration.", Sub(f) f.chkTermsOfUse.Checked = False}}
        ' Clearing LastForm first lets the final assertion prove that none of these submits
        ' reached the server.
        RegServer.LastForm = Nothing
        For Each check As KeyValuePair(Of String, Action(Of frmFreeLicense)) In checks
            Using frm As frmFreeLicense = FilledForm(NewEmail())
                check.Value.Invoke(frm)
                Assert.Equal({Title & check.Key}, Submit(frm))
                Assert.Equal("Submit", frm.btnSubmit.Text)
            End Using
        Next
        Assert.Null(RegServer.LastForm)
    End Sub

    <Fact>
    Public Sub NoServerAnsweringShowsTheAddUserError()
        UseDeadProxy()
        Using frm As frmFreeLicense = FilledForm(NewEmail())
            Dim shown As List(Of String) = Submit(frm)
            Assert.Single(shown)
            ' Only the prefix is fixed, because the text after it varies with the network error.
            Assert.StartsWith(Title & "AddUser-", shown(0))
        End Using
    End Sub

    <Fact>
    Public Sub CountryListHasTheBlankFirstThenSortedNames()
        Using frm As New frmFreeLicense
            frm.Show()
            ' The items are DataRowView rows, so COUNTRY_NAME is read from the bound table.
            Dim names As List(Of String) = frm.ddlCountry.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("COUNTRY_NAME"))).ToList()
            Assert.Equal("", names(0))
            Assert.Equal("", frm.ddlCountry.SelectedValue)
            ' Starting at 2 leaves out the blank first row; each later pair must be in order,
            ' ignoring case.
            For i As Integer = 2 To names.Count - 1
                Assert.True(String.Compare(names(i - 1), names(i), StringComparison.CurrentCultureIgnoreCase) <= 0, names(i - 1) & " > " & names(i))
            Next
            ' Picking MALAYSIA by name must give the value MY, so the value column holds the
            ' country code.
            frm.ddlCountry.SelectedIndex = names.IndexOf("MALAYSIA")
            Assert.Equal("MY", frm.ddlCountry.SelectedValue)
        End Using
    End Sub

    <Fact>
    Public Sub TermsOfUseLinkOpensTheTermsAndCloseClosesThem()
        Dim firstLine As String = Nothing
        Using frm As New frmFreeLicense
            frm.Show()
            Dim link As LinkLabel = frm.hplTermsOfUse
            ' OnLinkClicked is protected, so it is called through reflection to raise LinkClicked
            ' on the first link as a user's click would.
            Dim click As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The timer keeps ticking during the click, so the terms form is found even if it is
            ' shown modally.
            Gui.Watch(Sub() click.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}),
                      Sub(shown)
                          Dim terms As frmTermsOfUse = TryCast(shown, frmTermsOfUse)
                          ' Only the first sighting reads the text and clicks Close; later ticks
                          ' skip it.
                          If terms Is Nothing OrElse firstLine IsNot Nothing Then Return
                          firstLine = terms.txtTermsOfUse.Lines(0)
                          terms.btnClose.PerformClick()
                      End Sub)
            Assert.False(Application.OpenForms.OfType(Of frmTermsOfUse)().Any())
        End Using
        Assert.Equal("SymeZa Free License – Terms of Use", firstLine)
    End Sub

    <Fact>
    Public Sub ConnectionIsAvailableOnlyWhenTheProxyAnswers()
        ' RegServer answers OK to any request that is not a registration, so the check passes
        ' through the live proxy and fails through the dead one.
        Assert.True([Global].IsConnectionAvailable())
        UseDeadProxy()
        Assert.False([Global].IsConnectionAvailable())
    End Sub

End Class
