''' <summary>
''' Gathers application-wide helpers in a VB module, so every member is shared and callable without
''' qualification; the name is bracketed because Global is a reserved word. One private string holds
''' the license key: License_Key reads and writes it, and SaveSetting persists it by copying it into
''' a one-row table from makeSettingTable and writing that table to an XML file in the working
''' directory. getCountry fills a ComboBox. It gets an empty two-column schema from
''' makeCountryTable, adds a blank row and a fixed list of country rows, sorts the view by name and
''' binds the table. IsConnectionAvailable stands alone and reports whether one web request to a
''' fixed public address gets any response. The key must be assigned before SaveSetting is called,
''' because the save reads the field at the moment of the call.
''' </summary>
Module [Global]

    ''' <summary>
    ''' Module-wide state shared by the License_Key property and SaveSetting. It starts initialized,
    ''' so the getter returns a string rather than Nothing until some caller assigns Nothing through
    ''' the setter.
    ''' </summary>
    Private m_License_Key As String = ""

    ''' <summary>
    ''' Neither accessor validates, trims or persists anything. Any string is stored exactly as
    ''' given, and it reaches disk only when SaveSetting runs, so setting the property alone leaves
    ''' the settings file unchanged.
    ''' </summary>
    Public Property License_Key() As String
        Get
            ' Returns the current field value, which is whatever the last setter call stored or
            ' the initial value if the setter was never used.
            Return m_License_Key
        End Get
        Set(ByVal sValue As String)
            ' Overwrites the previous key in memory only; a later SaveSetting call is needed
            ' before the new value survives a restart.
            m_License_Key = sValue
        End Set
    End Property
    ''' <summary>
    ''' Makes one synchronous request and blocks the calling thread until a response arrives or the
    ''' request fails. With the default request timeout of 100 seconds, a slow or dead network can
    ''' hold a UI thread that long. Returns True only when GetResponse hands back a response object,
    ''' and False whenever an exception is caught.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean

        ' Return true if connection to the world wide web is Active...
        ' Requests google.com to check...

        Dim objUrl As New System.Uri("http://www.google.com/")

        ' Declared outside the Try so that both the success path and the Catch block can drop the
        ' same reference.
        Dim objWebReq As System.Net.WebRequest

        ' Create chooses the request class from the URI scheme, so an http address yields an HTTP
        ' request object. This call sits outside the Try, so an exception raised here would reach
        ' the caller instead of becoming a False result.
        objWebReq = System.Net.WebRequest.Create(objUrl)

        ' Declared outside the Try for the same reason as the request: both branches clear it
        ' before returning.
        Dim objResp As System.Net.WebResponse

        ' Everything that touches the network is inside this block, so the method's answer depends
        ' only on whether GetResponse and Close complete without throwing.
        Try
            ' GetResponse throws a WebException for transport failures such as DNS errors, refused
            ' connections or timeouts. It also throws for HTTP error statuses such as 404 or 500,
            ' so a server that answers with an error still produces False. Redirects are followed
            ' automatically before a response is returned.
            objResp = objWebReq.GetResponse

            ' Closing releases the underlying connection back to the pool. Without it, repeated
            ' checks could use up the small per-host connection limit, and later requests to the
            ' same host would wait until they time out.
            objResp.Close()

            ' Dropping the reference only tidies up; the request was already completed by
            ' GetResponse above.
            objWebReq = Nothing

            ' Any successful response counts, whatever its content, so True means that some reply
            ' from the remote host reached this program.
            Return True

        Catch ex As Exception

            ' The caught exception is discarded, so callers cannot tell a DNS failure from a
            ' timeout or an HTTP error status; all of them look the same.
            objResp = Nothing

            ' Clears the request reference on the failure path, matching the success path, before
            ' the method returns.
            objWebReq = Nothing

            ' False is the only signal on every failure; no message is shown and nothing is logged
            ' here.
            Return False

        End Try

    End Function
    ''' <summary>
    ''' Builds a fresh table on every call and binds it to the ComboBox passed in, then returns that
    ''' same control so the call can be chained or assigned. Nothing is cached, so each call repeats
    ''' all 243 row insertions: one blank row plus 242 coded entries. Any DataSource the control
    ''' already had is replaced.
    ''' </summary>
    Public Function getCountry(ByVal ddlCountry As ComboBox) As ComboBox
        Dim dtCountry As New DataTable
        Dim CountryRw As DataRow = Nothing
        ' The schema comes from makeCountryTable, which defines exactly the COUNTRY_CODE and
        ' COUNTRY_NAME string columns indexed by name below. A column name spelled differently in
        ' this method would throw ArgumentException at the assignment.
        dtCountry = makeCountryTable()

        ' The blank entry lets the control show no country. After sorting by name, the empty name
        ' compares before every non-empty name, so this row stays at the top of the displayed
        ' list.
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = ""
        CountryRw("COUNTRY_NAME") = ""
        dtCountry.Rows.Add(CountryRw)

        ' Every entry repeats the same four steps. NewRow creates a detached row that carries the
        ' table schema, the two fields are set, and Rows.Add attaches the row. Reusing the
        ' CountryRw variable is fine because the table keeps its own reference to each added row,
        ' but a row whose Add is skipped never appears in the list.
        CountryRw = dtCountry.NewRow()
        ' Rows are inserted in order of their two-letter code, not their name. Display order comes
        ' only from the sort applied to the view at the end, so a new entry can be placed anywhere
        ' in this list without changing what the user sees.
        CountryRw("COUNTRY_CODE") = "AD"
        CountryRw("COUNTRY_NAME") = "ANDORRA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AE"
        CountryRw("COUNTRY_NAME") = "UNITED ARAB EMIRATES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AF"
        CountryRw("COUNTRY_NAME") = "AFGHANISTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AG"
        CountryRw("COUNTRY_NAME") = "ANTIGUA AND BARBUDA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AI"
        CountryRw("COUNTRY_NAME") = "ANGUILLA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AL"
        CountryRw("COUNTRY_NAME") = "ALBANIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AM"
        CountryRw("COUNTRY_NAME") = "ARMENIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AN"
        CountryRw("COUNTRY_NAME") = "NETHERLANDS ANTILLES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AO"
        CountryRw("COUNTRY_NAME") = "ANGOLA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AQ"
        CountryRw("COUNTRY_NAME") = "ANTARCTICA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AR"
        CountryRw("COUNTRY_NAME") = "ARGENTINA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AS"
        CountryRw("COUNTRY_NAME") = "AMERICAN SAMOA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AT"
        CountryRw("COUNTRY_NAME") = "AUSTRIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AU"
        CountryRw("COUNTRY_NAME") = "AUSTRALIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AW"
        CountryRw("COUNTRY_NAME") = "ARUBA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AX"
        ' This name starts with a non-ASCII letter. The view sort compares strings using the
        ' table's Locale, which defaults to the current culture, so where this entry lands among
        ' the other names depends on the machine's culture rather than on its code.
        CountryRw("COUNTRY_NAME") = "ÅLAND ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "AZ"
        CountryRw("COUNTRY_NAME") = "AZERBAIJAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BA"
        CountryRw("COUNTRY_NAME") = "BOSNIA AND HERZEGOVINA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BB"
        CountryRw("COUNTRY_NAME") = "BARBADOS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BD"
        CountryRw("COUNTRY_NAME") = "BANGLADESH"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BE"
        CountryRw("COUNTRY_NAME") = "BELGIUM"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BF"
        CountryRw("COUNTRY_NAME") = "BURKINA FASO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BG"
        CountryRw("COUNTRY_NAME") = "BULGARIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BH"
        CountryRw("COUNTRY_NAME") = "BAHRAIN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BI"
        CountryRw("COUNTRY_NAME") = "BURUNDI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BJ"
        CountryRw("COUNTRY_NAME") = "BENIN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BM"
        CountryRw("COUNTRY_NAME") = "BERMUDA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BN"
        CountryRw("COUNTRY_NAME") = "BRUNEI DARUSSALAM"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BO"
        CountryRw("COUNTRY_NAME") = "BOLIVIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BR"
        CountryRw("COUNTRY_NAME") = "BRAZIL"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BS"
        CountryRw("COUNTRY_NAME") = "BAHAMAS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BT"
        CountryRw("COUNTRY_NAME") = "BHUTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BV"
        CountryRw("COUNTRY_NAME") = "BOUVET ISLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BW"
        CountryRw("COUNTRY_NAME") = "BOTSWANA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BY"
        CountryRw("COUNTRY_NAME") = "BELARUS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "BZ"
        CountryRw("COUNTRY_NAME") = "BELIZE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CA"
        CountryRw("COUNTRY_NAME") = "CANADA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CC"
        CountryRw("COUNTRY_NAME") = "COCOS (KEELING) ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CD"
        ' Worked ordering: CD is inserted before CG, yet the view shows CONGO (code CG) first,
        ' because a string that is a prefix of a longer one sorts before it. This longer name
        ' therefore follows it in the list.
        CountryRw("COUNTRY_NAME") = "CONGO, THE DEMOCRATIC REPUBLIC OF THE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CF"
        CountryRw("COUNTRY_NAME") = "CENTRAL AFRICAN REPUBLIC"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CG"
        CountryRw("COUNTRY_NAME") = "CONGO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CH"
        CountryRw("COUNTRY_NAME") = "SWITZERLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CI"
        CountryRw("COUNTRY_NAME") = "COTE D'IVOIRE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CK"
        CountryRw("COUNTRY_NAME") = "COOK ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CL"
        CountryRw("COUNTRY_NAME") = "CHILE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CM"
        CountryRw("COUNTRY_NAME") = "CAMEROON"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CN"
        CountryRw("COUNTRY_NAME") = "CHINA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CO"
        CountryRw("COUNTRY_NAME") = "COLOMBIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CR"
        CountryRw("COUNTRY_NAME") = "COSTA RICA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CS"
        ' CS and YU further down both carry the name SERBIA AND MONTENEGRO, so the displayed text
        ' is not unique. The two lines sit side by side after sorting, and only SelectedValue
        ' tells them apart.
        CountryRw("COUNTRY_NAME") = "SERBIA AND MONTENEGRO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CU"
        CountryRw("COUNTRY_NAME") = "CUBA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CV"
        CountryRw("COUNTRY_NAME") = "CAPE VERDE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CX"
        CountryRw("COUNTRY_NAME") = "CHRISTMAS ISLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CY"
        CountryRw("COUNTRY_NAME") = "CYPRUS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "CZ"
        CountryRw("COUNTRY_NAME") = "CZECH REPUBLIC"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "DE"
        CountryRw("COUNTRY_NAME") = "GERMANY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "DJ"
        CountryRw("COUNTRY_NAME") = "DJIBOUTI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "DK"
        CountryRw("COUNTRY_NAME") = "DENMARK"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "DM"
        CountryRw("COUNTRY_NAME") = "DOMINICA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "DO"
        CountryRw("COUNTRY_NAME") = "DOMINICAN REPUBLIC"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "DZ"
        ' Sorting by name moves this code far from where it was inserted. ALGERIA is shown among
        ' the first names, after ALBANIA and ahead of AMERICAN SAMOA, even though DZ was added
        ' after DO.
        CountryRw("COUNTRY_NAME") = "ALGERIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "EC"
        CountryRw("COUNTRY_NAME") = "ECUADOR"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "EE"
        CountryRw("COUNTRY_NAME") = "ESTONIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "EG"
        CountryRw("COUNTRY_NAME") = "EGYPT"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "EH"
        CountryRw("COUNTRY_NAME") = "WESTERN SAHARA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ER"
        CountryRw("COUNTRY_NAME") = "ERITREA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ES"
        CountryRw("COUNTRY_NAME") = "SPAIN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ET"
        CountryRw("COUNTRY_NAME") = "ETHIOPIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "FI"
        CountryRw("COUNTRY_NAME") = "FINLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "FJ"
        CountryRw("COUNTRY_NAME") = "FIJI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "FK"
        CountryRw("COUNTRY_NAME") = "FALKLAND ISLANDS (MALVINAS)"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "FM"
        CountryRw("COUNTRY_NAME") = "MICRONESIA, FEDERATED STATES OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "FO"
        CountryRw("COUNTRY_NAME") = "FAROE ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "FR"
        CountryRw("COUNTRY_NAME") = "FRANCE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GA"
        CountryRw("COUNTRY_NAME") = "GABON"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GB"
        ' GB and UK, further down, share the name UNITED KINGDOM. Both are listed, so code that
        ' looks up a country by its display text would find two matching rows.
        CountryRw("COUNTRY_NAME") = "UNITED KINGDOM"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GD"
        CountryRw("COUNTRY_NAME") = "GRENADA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GE"
        CountryRw("COUNTRY_NAME") = "GEORGIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GF"
        CountryRw("COUNTRY_NAME") = "FRENCH GUIANA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GH"
        CountryRw("COUNTRY_NAME") = "GHANA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GI"
        CountryRw("COUNTRY_NAME") = "GIBRALTAR"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GL"
        CountryRw("COUNTRY_NAME") = "GREENLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GM"
        CountryRw("COUNTRY_NAME") = "GAMBIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GN"
        CountryRw("COUNTRY_NAME") = "GUINEA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GP"
        CountryRw("COUNTRY_NAME") = "GUADELOUPE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GQ"
        CountryRw("COUNTRY_NAME") = "EQUATORIAL GUINEA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GR"
        CountryRw("COUNTRY_NAME") = "GREECE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GS"
        CountryRw("COUNTRY_NAME") = "SOUTH GEORGIA AND THE SOUTH SANDWICH ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GT"
        CountryRw("COUNTRY_NAME") = "GUATEMALA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GU"
        CountryRw("COUNTRY_NAME") = "GUAM"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GW"
        CountryRw("COUNTRY_NAME") = "GUINEA-BISSAU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "GY"
        CountryRw("COUNTRY_NAME") = "GUYANA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "HK"
        CountryRw("COUNTRY_NAME") = "HONG KONG"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "HM"
        CountryRw("COUNTRY_NAME") = "HEARD ISLAND AND MCDONALD ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "HN"
        CountryRw("COUNTRY_NAME") = "HONDURAS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "HR"
        CountryRw("COUNTRY_NAME") = "CROATIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "HT"
        CountryRw("COUNTRY_NAME") = "HAITI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "HU"
        CountryRw("COUNTRY_NAME") = "HUNGARY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ID"
        CountryRw("COUNTRY_NAME") = "INDONESIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IE"
        CountryRw("COUNTRY_NAME") = "IRELAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IL"
        CountryRw("COUNTRY_NAME") = "ISRAEL"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IN"
        CountryRw("COUNTRY_NAME") = "INDIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IO"
        CountryRw("COUNTRY_NAME") = "BRITISH INDIAN OCEAN TERRITORY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IQ"
        CountryRw("COUNTRY_NAME") = "IRAQ"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IR"
        CountryRw("COUNTRY_NAME") = "IRAN, ISLAMIC REPUBLIC OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IS"
        CountryRw("COUNTRY_NAME") = "ICELAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "IT"
        CountryRw("COUNTRY_NAME") = "ITALY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "JM"
        CountryRw("COUNTRY_NAME") = "JAMAICA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "JO"
        CountryRw("COUNTRY_NAME") = "JORDAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "JP"
        CountryRw("COUNTRY_NAME") = "JAPAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KE"
        CountryRw("COUNTRY_NAME") = "KENYA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KG"
        CountryRw("COUNTRY_NAME") = "KYRGYZSTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KH"
        CountryRw("COUNTRY_NAME") = "CAMBODIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KI"
        CountryRw("COUNTRY_NAME") = "KIRIBATI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KM"
        CountryRw("COUNTRY_NAME") = "COMOROS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KN"
        CountryRw("COUNTRY_NAME") = "SAINT KITTS AND NEVIS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KP"
        CountryRw("COUNTRY_NAME") = "KOREA, DEMOCRATIC PEOPLE'S REPUBLIC OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KR"
        CountryRw("COUNTRY_NAME") = "KOREA, REPUBLIC OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KW"
        CountryRw("COUNTRY_NAME") = "KUWAIT"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KY"
        CountryRw("COUNTRY_NAME") = "CAYMAN ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "KZ"
        CountryRw("COUNTRY_NAME") = "KAZAKHSTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LA"
        CountryRw("COUNTRY_NAME") = "LAO PEOPLE'S DEMOCRATIC REPUBLIC"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LB"
        CountryRw("COUNTRY_NAME") = "LEBANON"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LC"
        CountryRw("COUNTRY_NAME") = "SAINT LUCIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LI"
        CountryRw("COUNTRY_NAME") = "LIECHTENSTEIN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LK"
        CountryRw("COUNTRY_NAME") = "SRI LANKA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LR"
        CountryRw("COUNTRY_NAME") = "LIBERIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LS"
        CountryRw("COUNTRY_NAME") = "LESOTHO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LT"
        CountryRw("COUNTRY_NAME") = "LITHUANIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LU"
        CountryRw("COUNTRY_NAME") = "LUXEMBOURG"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LV"
        CountryRw("COUNTRY_NAME") = "LATVIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "LY"
        CountryRw("COUNTRY_NAME") = "LIBYAN ARAB JAMAHIRIYA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MA"
        CountryRw("COUNTRY_NAME") = "MOROCCO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MC"
        CountryRw("COUNTRY_NAME") = "MONACO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MD"
        CountryRw("COUNTRY_NAME") = "MOLDOVA, REPUBLIC OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MG"
        CountryRw("COUNTRY_NAME") = "MADAGASCAR"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MH"
        CountryRw("COUNTRY_NAME") = "MARSHALL ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MK"
        CountryRw("COUNTRY_NAME") = "MACEDONIA, THE FORMER YUGOSLAV REPUBLIC OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ML"
        CountryRw("COUNTRY_NAME") = "MALI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MM"
        CountryRw("COUNTRY_NAME") = "MYANMAR"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MN"
        CountryRw("COUNTRY_NAME") = "MONGOLIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MO"
        CountryRw("COUNTRY_NAME") = "MACAO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MP"
        CountryRw("COUNTRY_NAME") = "NORTHERN MARIANA ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MQ"
        CountryRw("COUNTRY_NAME") = "MARTINIQUE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MR"
        CountryRw("COUNTRY_NAME") = "MAURITANIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MS"
        CountryRw("COUNTRY_NAME") = "MONTSERRAT"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MT"
        CountryRw("COUNTRY_NAME") = "MALTA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MU"
        CountryRw("COUNTRY_NAME") = "MAURITIUS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MV"
        CountryRw("COUNTRY_NAME") = "MALDIVES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MW"
        CountryRw("COUNTRY_NAME") = "MALAWI"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MX"
        CountryRw("COUNTRY_NAME") = "MEXICO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MY"
        CountryRw("COUNTRY_NAME") = "MALAYSIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "MZ"
        CountryRw("COUNTRY_NAME") = "MOZAMBIQUE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NA"
        CountryRw("COUNTRY_NAME") = "NAMIBIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NC"
        CountryRw("COUNTRY_NAME") = "NEW CALEDONIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NE"
        CountryRw("COUNTRY_NAME") = "NIGER"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NF"
        CountryRw("COUNTRY_NAME") = "NORFOLK ISLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NG"
        CountryRw("COUNTRY_NAME") = "NIGERIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NI"
        CountryRw("COUNTRY_NAME") = "NICARAGUA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NL"
        CountryRw("COUNTRY_NAME") = "NETHERLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NO"
        CountryRw("COUNTRY_NAME") = "NORWAY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NP"
        CountryRw("COUNTRY_NAME") = "NEPAL"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NR"
        CountryRw("COUNTRY_NAME") = "NAURU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NU"
        CountryRw("COUNTRY_NAME") = "NIUE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "NZ"
        CountryRw("COUNTRY_NAME") = "NEW ZEALAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "OM"
        CountryRw("COUNTRY_NAME") = "OMAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PA"
        CountryRw("COUNTRY_NAME") = "PANAMA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PE"
        CountryRw("COUNTRY_NAME") = "PERU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PF"
        CountryRw("COUNTRY_NAME") = "FRENCH POLYNESIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PG"
        CountryRw("COUNTRY_NAME") = "PAPUA NEW GUINEA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PH"
        CountryRw("COUNTRY_NAME") = "PHILIPPINES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PK"
        CountryRw("COUNTRY_NAME") = "PAKISTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PL"
        CountryRw("COUNTRY_NAME") = "POLAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PM"
        CountryRw("COUNTRY_NAME") = "SAINT PIERRE AND MIQUELON"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PN"
        CountryRw("COUNTRY_NAME") = "PITCAIRN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PR"
        CountryRw("COUNTRY_NAME") = "PUERTO RICO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PS"
        CountryRw("COUNTRY_NAME") = "PALESTINIAN TERRITORY, OCCUPIED"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PT"
        CountryRw("COUNTRY_NAME") = "PORTUGAL"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PW"
        CountryRw("COUNTRY_NAME") = "PALAU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "PY"
        CountryRw("COUNTRY_NAME") = "PARAGUAY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "QA"
        CountryRw("COUNTRY_NAME") = "QATAR"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "RE"
        CountryRw("COUNTRY_NAME") = "REUNION"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "RO"
        CountryRw("COUNTRY_NAME") = "ROMANIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "RU"
        CountryRw("COUNTRY_NAME") = "RUSSIAN FEDERATION"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "RW"
        CountryRw("COUNTRY_NAME") = "RWANDA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SA"
        CountryRw("COUNTRY_NAME") = "SAUDI ARABIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SB"
        CountryRw("COUNTRY_NAME") = "SOLOMON ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SC"
        CountryRw("COUNTRY_NAME") = "SEYCHELLES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SD"
        CountryRw("COUNTRY_NAME") = "SUDAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SE"
        CountryRw("COUNTRY_NAME") = "SWEDEN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SG"
        CountryRw("COUNTRY_NAME") = "SINGAPORE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SH"
        CountryRw("COUNTRY_NAME") = "SAINT HELENA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SI"
        CountryRw("COUNTRY_NAME") = "SLOVENIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SJ"
        CountryRw("COUNTRY_NAME") = "SVALBARD AND JAN MAYEN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SK"
        CountryRw("COUNTRY_NAME") = "SLOVAKIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SL"
        CountryRw("COUNTRY_NAME") = "SIERRA LEONE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SM"
        CountryRw("COUNTRY_NAME") = "SAN MARINO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SN"
        CountryRw("COUNTRY_NAME") = "SENEGAL"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SO"
        CountryRw("COUNTRY_NAME") = "SOMALIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SR"
        CountryRw("COUNTRY_NAME") = "SURINAME"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ST"
        CountryRw("COUNTRY_NAME") = "SAO TOME AND PRINCIPE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SV"
        CountryRw("COUNTRY_NAME") = "EL SALVADOR"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SY"
        CountryRw("COUNTRY_NAME") = "SYRIAN ARAB REPUBLIC"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "SZ"
        CountryRw("COUNTRY_NAME") = "SWAZILAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TC"
        CountryRw("COUNTRY_NAME") = "TURKS AND CAICOS ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TD"
        CountryRw("COUNTRY_NAME") = "CHAD"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TF"
        CountryRw("COUNTRY_NAME") = "FRENCH SOUTHERN TERRITORIES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TG"
        CountryRw("COUNTRY_NAME") = "TOGO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TH"
        CountryRw("COUNTRY_NAME") = "THAILAND"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TJ"
        CountryRw("COUNTRY_NAME") = "TAJIKISTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TK"
        CountryRw("COUNTRY_NAME") = "TOKELAU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TL"
        CountryRw("COUNTRY_NAME") = "TIMOR-LESTE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TM"
        CountryRw("COUNTRY_NAME") = "TURKMENISTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TN"
        CountryRw("COUNTRY_NAME") = "TUNISIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TO"
        CountryRw("COUNTRY_NAME") = "TONGA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TR"
        CountryRw("COUNTRY_NAME") = "TURKEY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TT"
        CountryRw("COUNTRY_NAME") = "TRINIDAD AND TOBAGO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TV"
        CountryRw("COUNTRY_NAME") = "TUVALU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TW"
        CountryRw("COUNTRY_NAME") = "TAIWAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "TZ"
        CountryRw("COUNTRY_NAME") = "TANZANIA, UNITED REPUBLIC OF"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "UA"
        CountryRw("COUNTRY_NAME") = "UKRAINE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "UG"
        CountryRw("COUNTRY_NAME") = "UGANDA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "UK"
        ' Choosing this line yields the code UK, while the identical GB line yields GB, so the
        ' stored value depends on which of the two matching lines the user picks.
        CountryRw("COUNTRY_NAME") = "UNITED KINGDOM"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "UM"
        CountryRw("COUNTRY_NAME") = "UNITED STATES MINOR OUTLYING ISLANDS"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "US"
        CountryRw("COUNTRY_NAME") = "UNITED STATES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "UY"
        CountryRw("COUNTRY_NAME") = "URUGUAY"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "UZ"
        CountryRw("COUNTRY_NAME") = "UZBEKISTAN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VA"
        CountryRw("COUNTRY_NAME") = "HOLY SEE (VATICAN CITY STATE)"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VC"
        CountryRw("COUNTRY_NAME") = "SAINT VINCENT AND THE GRENADINES"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VE"
        CountryRw("COUNTRY_NAME") = "VENEZUELA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VG"
        CountryRw("COUNTRY_NAME") = "VIRGIN ISLANDS, BRITISH"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VI"
        CountryRw("COUNTRY_NAME") = "VIRGIN ISLANDS, U.S."
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VN"
        CountryRw("COUNTRY_NAME") = "VIET NAM"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "VU"
        CountryRw("COUNTRY_NAME") = "VANUATU"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "WF"
        CountryRw("COUNTRY_NAME") = "WALLIS AND FUTUNA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "WS"
        CountryRw("COUNTRY_NAME") = "SAMOA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "YE"
        CountryRw("COUNTRY_NAME") = "YEMEN"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "YT"
        CountryRw("COUNTRY_NAME") = "MAYOTTE"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "YU"
        ' Selecting this line stores YU; the neighbouring line with the same text stores CS.
        CountryRw("COUNTRY_NAME") = "SERBIA AND MONTENEGRO"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ZA"
        CountryRw("COUNTRY_NAME") = "SOUTH AFRICA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        CountryRw("COUNTRY_CODE") = "ZM"
        CountryRw("COUNTRY_NAME") = "ZAMBIA"
        dtCountry.Rows.Add(CountryRw)
        CountryRw = dtCountry.NewRow()
        ' Last row added, leaving 243 rows in the table. No primary key or unique constraint is
        ' set on COUNTRY_CODE, so an accidental repeat of a code would be accepted without error.
        CountryRw("COUNTRY_CODE") = "ZW"
        CountryRw("COUNTRY_NAME") = "ZIMBABWE"
        dtCountry.Rows.Add(CountryRw)

        ' Sorting the DefaultView leaves the stored row order untouched. The ComboBox shows the
        ' sorted order only because binding to a DataTable goes through its DefaultView. Setting
        ' the sort before DataSource means the control is filled in name order from its first
        ' display.
        dtCountry.DefaultView.Sort = "COUNTRY_NAME"
        ' Once a DataSource is set, the control's Items collection can no longer be changed
        ' directly, so any extra entries must be added to the table instead.
        ddlCountry.DataSource = dtCountry
        ' The text shown for each item is read from the name column of the bound row.
        ddlCountry.DisplayMember = "COUNTRY_NAME"
        ' SelectedValue returns the COUNTRY_CODE string of the chosen row: picking JAPAN gives JP,
        ' and assigning FR to SelectedValue selects FRANCE. Because codes, not names, are the
        ' values, the duplicate display names still map to distinct codes.
        ddlCountry.ValueMember = "COUNTRY_CODE"
        ' Returns the same instance that was passed in, now bound, so the caller's reference and
        ' the return value are the same control.
        Return ddlCountry

    End Function
    ''' <summary>
    ''' Returns an empty table named COUNTRY with two string columns and no rows, key or
    ''' constraints; getCountry depends on these exact column names. If construction throws, the
    ''' error is shown in a message box and the function ends without assigning its result, so it
    ''' returns Nothing.
    ''' </summary>
    Private Function makeCountryTable() As DataTable
        Dim dtCountry As DataTable
        Dim colCcode As DataColumn
        Dim colCname As DataColumn
        Try
            ' The table name is not used by the ComboBox binding; it would matter only if the
            ' table were serialized or added to a DataSet.
            dtCountry = New DataTable("COUNTRY")
            colCcode = New DataColumn
            ' Type.GetType with this full name resolves to the String type, the same result as
            ' GetType(String), so the column stores its values as strings.
            colCcode.DataType = System.Type.GetType("System.String")
            colCcode.ColumnName = "COUNTRY_CODE"
            dtCountry.Columns.Add(colCcode)

            ' Second and last column; display text is read from here, while the first column
            ' supplies the bound value.
            colCname = New DataColumn
            colCname.DataType = System.Type.GetType("System.String")
            colCname.ColumnName = "COUNTRY_NAME"
            dtCountry.Columns.Add(colCname)

            ' Assigning to the function name sets the VB return value. This is the only
            ' assignment, so it is the value handed back when no exception occurs.
            makeCountryTable = dtCountry
        Catch ex As Exception
            ' The function name is prefixed to the message so the user can see which builder
            ' failed; execution then continues with no table assigned.
            MsgBox("MakeCountryTable-" & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Builds the one-column schema for the settings file. The table name General becomes the XML
    ''' element for each row, and LICENSEKEY becomes the child element that holds the key, so
    ''' renaming either changes the file layout. On failure it reports through a message box and
    ''' returns Nothing.
    ''' </summary>
    Private Function makeSettingTable() As DataTable
        Dim dtSetting As DataTable
        Dim colLicenseKey As DataColumn
        Try
            dtSetting = New DataTable("General")

            colLicenseKey = New DataColumn
            colLicenseKey.DataType = System.Type.GetType("System.String")
            ' This exact column name is also used by SaveSetting when filling the row, and it
            ' becomes the element name in the written file.
            colLicenseKey.ColumnName = "LICENSEKEY"
            dtSetting.Columns.Add(colLicenseKey)

            makeSettingTable = dtSetting
        Catch ex As Exception
            ' Shows an exclamation icon with a fixed caption; the function then ends without
            ' assigning its result.
            MsgBox("MakeSettingTable-" & ex.Message, MsgBoxStyle.Exclamation, "IxvaRioMexico Message")
        End Try

    End Function
    ''' <summary>
    ''' Persists the current license key by building a DataSet that holds one General table with one
    ''' row, then serializing it to settings.xml. Errors are rethrown to the caller after the
    ''' Finally block disposes the objects, so the caller must handle file failures such as an
    ''' unwritable folder.
    ''' </summary>
    Public Sub SaveSetting()
        ' Created before the Try so that the Finally block can always dispose it, even if an early
        ' step throws.
        Dim dsSetting As New DataSet
        Dim dtSetting As New DataTable
        ' Starts as Nothing so the Finally block can clear it even when a failure happens before
        ' any row is created.
        Dim drSetting As DataRow = Nothing
        Try
            With dsSetting
                ' The DataSet name becomes the XML root element. The file therefore holds a
                ' Settings root containing one General element, whose LICENSEKEY child carries the
                ' key text; for example, a key of ABC-123 appears as that child's text.
                .DataSetName = "Settings"
            End With
            ' The schema must exist before NewRow is called, because NewRow builds each row from
            ' the table's current columns.
            dtSetting = makeSettingTable()

            drSetting = dtSetting.NewRow()
            ' Reads the field at call time, so a change made later through License_Key is not on
            ' disk until SaveSetting runs again.
            drSetting("LICENSEKEY") = m_License_Key
            dtSetting.Rows.Add(drSetting)

            ' A table can belong to only one DataSet. The table is freshly built on each call, so
            ' adding it here cannot clash with an earlier save.
            dsSetting.Tables.Add(dtSetting)

            ' The relative name resolves against the process's current directory, which can differ
            ' from the executable's folder, and an existing file there is replaced. Without a mode
            ' argument, WriteXml writes only the data, with no inline schema.
            dsSetting.WriteXml("settings.xml")
        Catch ex As Exception
            ' Throw without an argument rethrows the original exception and keeps its stack trace,
            ' so the caller sees where the failure actually occurred.
            Throw
        Finally
            ' The Finally block runs on both success and rethrow, so the DataSet and table are
            ' disposed after the file is written or the error is raised.
            dsSetting.Dispose()
            dtSetting.Dispose()
            drSetting = Nothing
        End Try

    End Sub
End Module
