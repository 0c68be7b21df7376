' Shows a fixed terms-of-use text in a read-only style dialog that the user can only read and
' close. The constructor builds the controls, the Load handler then assembles the whole agreement
' into one string and places it in the text box, and the close button ends the dialog. No state is
' shared with other code beyond the controls the designer creates. Because the text is rebuilt in
' every Load, each new instance of the form shows the same content.
Option Strict On
Option Explicit On 

Imports System.ComponentModel

''' <summary>
''' Holds no fields of its own; the text box and close button it uses come from the designer part of
''' the class.
''' </summary>
Public Class frmTermsOfUse

    ''' <summary>
    ''' Must run InitializeComponent before the form can load, since the Load handler writes to
    ''' txtTermsOfUse, which does not exist until that call creates it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs once per form instance, before the form is first shown, so the user never sees an empty
    ''' text box. The text is built in memory and assigned in a single step at the end, rather than
    ''' appended to the control paragraph by paragraph.
    ''' </summary>
    Private Sub termsofuse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Accumulates the agreement; each += makes a new string because .NET strings are
        ' immutable, which costs little for the few dozen pieces joined here.
        Dim strText As String

        ' Ends every paragraph with two CrLf pairs, giving one line break plus one blank line, so
        ' paragraphs and headings stay visually separated when the text box shows several lines.
        strText = "SymeZa Free License – Terms of Use" & ControlChars.CrLf & ControlChars.CrLf
        ' Doubled quotes inside a VB string literal yield one quote character each, so ""We""
        ' appears on screen as "We".
        strText += "Welcome to SymeZa.com. The SymeZa service is operated by WellaTro Development Sdn. Bhd. (""We"", ""Us"", or ""SymeZa"").  By using the SymeZa web site(s)(the ""Website"") or any of SymeZa web service(s)(the ""Service""), you agree to be bound by these Terms of Use(this ""Agreement""), as varied from time to time. " & ControlChars.CrLf & ControlChars.CrLf
        ' Section headings carry a Roman numeral and start at the left margin, while the numbered
        ' clauses under them begin with two spaces so they read as indented.
        strText += "I. User(Accounts And Privacy)" & ControlChars.CrLf & ControlChars.CrLf
        strText += "  1. SymeZa recognizes and respects your privacy.  To sign up as our free license user, you need to register or provide us your personal information (where information such as name, address, contact numbers, email address, mailing address as well as other similar personal information has been requested) through online registration form." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  2. Your information will be used by SymeZa in order to support and develop relationship with us and our strategic business partners.  To keep your information confidential, we do not release your information beyond SymeZa or our strategic business partners except as required by law." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  3. You agree that you are solely responsible for maintaining the confidentiality of your account and password, and are responsible for any consequences thereof.  We reserves the right to refuse service to anyone at any time without notice for any reason, and will not be liable for any loss of damage from your failure to comply with this security obligation." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  4. You may not use the service for any illegal or unauthorized purpose.  You must not, in the use of the service, violate any laws in your jurisdiction (including but not limited to copyright laws)." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  5. As a condition to using our Service, you agree to the Terms of Use as it may be updated from time to time.  We reserve the rights to modify, add or delete from these Terms of Use without notice.  We understand that privacy is important to you.  You do, however, agree that we may monitor, edit or disclose your personal information, if required to do so in order to comply with any valid legal process or government request(such as a search warrant, subpoena, statute, or court order), or as otherwise provided in these Terms of Use and SymeZa Privacy Policy." & ControlChars.CrLf & ControlChars.CrLf
        strText += "II. Free License Accounts" & ControlChars.CrLf & ControlChars.CrLf
        ' The monthly credit limit quoted here is only wording; nothing in this form reads, checks
        ' or enforces any credit count.
        strText += "  1. We encourage the use of our service through free license account.  You have the option of utilizing the Free License Accounts to try out our services.  Our free license version contains all the functionality of the regular version but is limited by the monthly credits, which is capped at 90 credits per months. " & ControlChars.CrLf & ControlChars.CrLf
        strText += "  2. You can upgrade to any of the paid license any time.  An upgrade from the Free License Account will end your Free License Account.  You will be billed for your first month immediately upon upgrading." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  3. There will be no refunds for months unused with and full license account after upgrading. " & ControlChars.CrLf & ControlChars.CrLf
        strText += "  4. We do not accept any liability for any loss of content, features, or capacity of your account." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  5. We reserve the right to modify, terminate or otherwise amend our offered subscription plans." & ControlChars.CrLf & ControlChars.CrLf
        ' The warranty section has no numbered clauses; its paragraphs are written in capitals and
        ' indented like the others.
        strText += "III. Limited Warranty and Limited Liability " & ControlChars.CrLf & ControlChars.CrLf
        ' Embedded doubled quotes again produce single quote characters, so the phrase shows as
        ' "AS-IS" in the dialog.
        strText += "  THE MATERIALS ARE PROVIDED TO YOU ON AN ""AS-IS"" BASIS, SYMEZA AND ITS SUPPLIERS MAKE NO WARRANTIES OR CONDITIONS EXPRESSED OR IMPLIED, INCLUDING, WITHOUT LIMITATION, AS TO NON-INFRINGEMENT OF THIRD PARTY RIGHTS, MERCHANTABILITY OR FITNESS FOR ANY PARTICULAR PURPOSE. YOU ACKNOWLEDGE THAT THE SOFTWARE IS A FREE LISENCE TRY-OUT VERSION OF SYMEZA PRODUCT THAT MAY BE CONTAINING LIMITED FUNCTIONALITY AND MAY BE PROGRAMMED TO TERMINATE AFTER A DESIGNATED PERIOD OF TIME AND IN NO EVENT WILL SYMEZA OR ITS SUPPLIERS BE LIABLE TO YOU FOR ANY DAMAGE CAUSED BY OR ALLEGED TO HAVE BEEN CAUSED BY THE FUNCTIONING OF THE FREE LISENCE VERSIONS OR INFRINGEMENT OF THIRD PARTY RIGHTS, INCLUDING WITHOUT LIMITATION LOSS OF USE, INTERRUPTION OF BUSINESS, OR ANY CONSEQUENTIAL, INCIDENTAL OR SPECIAL DAMAGES OF ANY KIND, INCLUDING ANY LOST PROFITS OR LOST SAVINGS, EVEN IF AN SYMEZA REPRESENTATIVE HAS BEEN ADVISED OF THE POSSIBILITY OF SUCH DAMAGES, OR FOR ANY CLAIM BY ANY THIRD PARTY.  SYMEZA DOES NOT AUTHORIZE ANYONE TO MAKE A WARRANTY OF ANY KIND ON ITS BEHALF AND USER MAY NOT RELY ON ANY STATEMENT OF WARRANTY. " & ControlChars.CrLf & ControlChars.CrLf
        strText += "  YOU EXPRESSLY UNDERSTAND AND AGREE THAT SYMEZA DISCLAIMS ANY RESPONSIBILITY OR LIABILITY FOR ANY HARM RESULTING FROM DOWNLOADING OR ACCESSING ANY INFORMATION OR MATERIAL THROUGH THE PRODUCTS AND SERVICES, INCLUDING, WITHOUT LIMITATION, FOR HARM CAUSED BY VIRUSES OR SIMILAR CONTAMINATION OR DESTRUCTIVE FEATURES. WMS MAKES NO WARRANTY REGARDING THE RELIABILITY OR ACCESSIBILITY OF ANY PRODUCTS AND SERVICES. " & ControlChars.CrLf & ControlChars.CrLf
        strText += "  YOU UNDERSTAND AND AGREE THAT ANY MATERIAL DOWNLOADED OR OTHERWISE OBTAINED THROUGH THE USE OF THE PRODUCTS AND SERVICES IS DONE AT YOUR OWN DISCRETION AND RISK AND THAT YOU WILL BE SOLELY RESPONSIBLE FOR ANY DAMAGES TO YOUR COMPUTER SYSTEM OR LOSS OF DATA THAT RESULTS IN THE DOWNLOAD OF SUCH MATERIAL. " & ControlChars.CrLf & ControlChars.CrLf
        ' Heading text is shown exactly as written, including the parentheses, because the string
        ' is copied to the control without any formatting step.
        strText += "IV. Termination()" & ControlChars.CrLf & ControlChars.CrLf
        strText += "  1. Any violation of the Terms of Use constitutes grounds for immediate termination of a user account without notice or refund." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  2. We reserve the rights to restrict, suspend, discontinue or terminate your access to all of any part of our Services." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  3. You acknowledge and agree that we shall have no liability or responsibility to you or any third-party upon such termination." & ControlChars.CrLf & ControlChars.CrLf
        ' Each remaining clause keeps the same pattern of two leading spaces and a trailing double
        ' line break, so adding a clause means copying one line and changing only its wording.
        strText += "IV. General(Conditions)" & ControlChars.CrLf & ControlChars.CrLf
        strText += "  1. Neither SymeZa nor its licensors will be liable or deemed to be in default for any delays or failure in performance resulting directly or indirectly from any cause or circumstance beyond its reasonable control, including but not limited to acts of God, war, riot, embargoes, acts of civil or military authority, rain, fire, flood, accidents, earthquake(s), strikes or labor shortages, transportation facilities shortages or failures of equipment, or failures of the Internet." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  2. You have the option to register our Free License Account, but we make no implied or express warranties about the reliability of this service.  We are not responsible for any deletion, alteration, or loss of results due to network or system outages, file corruption, accidental deletion, incompatibilities or any other reasons.  We make no guarantees as to server reliability, speed, or consistency, and cannot be held liable for such." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  3. We make no guarantee of the accuracy, correctness, or completeness of any information on these web pages, databases, or results and are not responsible for any errors or omissions arising form the use of such information, any failures, delays or interruptions in the delivery of any content or services contained on our servers; or losses or damages arising from the use of the content or services provided by us." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  4. If any term or condition of this Agreement is found by a court of competent jurisdiction or administrative agency to be invalid or unenforceable, the remaining terms and conditions thereof shall remain in full force and effect so long as a valid Agreement is in effect." & ControlChars.CrLf & ControlChars.CrLf
        strText += "  5. This Agreement is by and between you and SymeZa and governs your use of the Service, and is made effective as of the date of electronic execution." & ControlChars.CrLf & ControlChars.CrLf
        ' The last clause also ends with the double line break, leaving a blank line after it at
        ' the bottom of the text.
        strText += "  6. We reserve the right to amend or change these guidelines at any time, without notice." & ControlChars.CrLf & ControlChars.CrLf

        ' Replaces any text the designer may have set, so only the text assembled above is
        ' displayed; to change the agreement, edit the strings above rather than the designer.
        Me.txtTermsOfUse.Text = strText
    End Sub

    ''' <summary>
    ''' Closes the form; if it was opened with ShowDialog, WinForms hides it and returns
    ''' DialogResult.Cancel to the caller, while a form opened with Show is closed and disposed.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
