' The jobs of the Add Address Book Contact page, through the site that start.sh serves
' (SITE_URL, default http://127.0.0.1:8080) and its PostgreSQL database.
Public Class AddContactPageTests

    ''' <summary>
    ''' The page's client script output depends on the browser it detects from this header; the
    ''' first test looks for its validator and focus script.
    ''' </summary>
    Private Const BrowserAgent As String = "Mozilla/5.0 (X11; Linux x86_64) AppleWebKit/537.36 (KHTML, like Gecko) Chrome/120.0 Safari/537.36"
    Private ReadOnly Site As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Private Const Database As String = "Host=127.0.0.1;Port=5432;Database=addressbook;Username=addressbook;Password=addressbook"
    Private ReadOnly Client As HttpClient

    Public Sub New()
        ' The cookie container carries the session cookie from sign-in to the form. Redirects are
        ' left unfollowed so tests can read the status and the Location header. xUnit builds a new
        ' instance, and so a new session, for each test.
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False}) With {.BaseAddress = New Uri(Site)}
        Client.DefaultRequestHeaders.Add("User-Agent", BrowserAgent)
    End Sub

    ' Signs in through the sign-in stand-in, then opens the form for ContactType.
    Private Function OpenForm(UserID As String, GlobalContacts As Boolean, ContactType As String) As String
        ' UserID goes into the query unencoded, so it must be URL-safe; the Boolean formats as
        ' True or False, and the sign-in page stores True only for the text True.
        Dim SignIn As HttpResponseMessage = Client.GetAsync($"/signin.aspx?UserID={UserID}&GlobalContacts={GlobalContacts}&ReturnUrl=%2faddressbook%2fadd.aspx").Result
        Assert.Equal("/addressbook/add.aspx", SignIn.Headers.Location.OriginalString)
        Return Client.GetStringAsync("/addressbook/add.aspx?ContactType=" & ContactType).Result
    End Function

    ' Posts the form back as a browser does: the page's hidden fields and Notes textarea with the fields given.
    Private Function PostBack(Page As String, ContactType As String, Fields As Dictionary(Of String, String)) As HttpResponseMessage
        ' The optional newline is skipped because the rendered textarea starts with one that a
        ' browser drops from the value; with no textarea the group is empty and Notes posts as an
        ' empty string.
        Dim Notes As Match = Regex.Match(Page, "<textarea[^>]*name=""Notes""[^>]*>(?:\r?\n)?([^<]*)</textarea>")
        If Not Fields.ContainsKey("Notes") Then Fields("Notes") = WebUtility.HtmlDecode(Notes.Groups(1).Value)
        ' Given fields win and the page's values only fill gaps, so a test's __EVENTTARGET is not
        ' overwritten by the page's empty one. The pattern needs the attributes in type, name, id,
        ' value order; hidden inputs written otherwise are not posted.
        For Each Hidden As Match In Regex.Matches(Page, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]*"" value=""([^""]*)""")
            If Not Fields.ContainsKey(Hidden.Groups(1).Value) Then Fields(Hidden.Groups(1).Value) = WebUtility.HtmlDecode(Hidden.Groups(2).Value)
        Next
        Return Client.PostAsync("/addressbook/add.aspx?ContactType=" & ContactType, New FormUrlEncodedContent(Fields)).Result
    End Function

    ' The stored contacts with this first name, each as its fifteen values in the page's order.
    Private Function StoredContacts(FirstName As String) As List(Of String())
        Dim Rows As New List(Of String())
        Using Connection As New NpgsqlConnection(Database)
            Connection.Open()
            ' Tests give each contact a first name with a fresh GUID, so rows from earlier runs
            ' never match.
            Using Command As New NpgsqlCommand("SELECT FirstName, Surname, EmailAddress, Company, BusinessPhone, PersonalPhone, Street, City, State, Zipcode, Country, Notes, Passphrase, ContactType, UserID FROM AddressBook WHERE FirstName = @FirstName", Connection)
                Command.Parameters.AddWithValue("FirstName", FirstName)
                Using Reader As NpgsqlDataReader = Command.ExecuteReader()
                    While Reader.Read()
                        ' Columns come back in the SELECT order: the page's thirteen fields, then
                        ' ContactType and UserID. GetString throws on NULL, so every column read
                        ' here must hold text, empty rather than NULL.
                        Rows.Add(Enumerable.Range(0, 15).Select(Function(i) Reader.GetString(i)).ToArray())
                    End While
                End Using
            End Using
        End Using
        Return Rows
    End Function

    Private Shared Function RadioButton(Page As String, Value As String) As String
        ' Value goes into the pattern as it is; when no button matches, the result is an empty
        ' string, on which DoesNotContain also holds.
        Return Regex.Match(Page, "<input id=""ContactType_\d"" type=""radio"" name=""ContactType""[^>]*value=""" & Value & """[^>]*>").Value
    End Function

    <Fact>
    Public Sub OpenForm_ShowsTheFormForTheRequestedTypeWithItsRequiredFields()
        Dim Page As String = OpenForm("alice", False, "Personal")

        ' The style element must sit inside head, last before its end tag, and carry the
        ' .requiredField rule.
        Assert.Matches("<head[^>]*>[\s\S]*<style type=""text/css"">[^<]*\.requiredField[^<]*</style>\s*</head>", Page)
        Assert.Contains("checked=""checked""", RadioButton(Page, "Personal"))
        Assert.Contains("disabled=""disabled""", RadioButton(Page, "Personal"))
        Assert.Contains("WebForm_AutoFocus('FirstName')", Page)
        Assert.Matches("<div id=""RadTabStrip1""[^>]*>\s*<span>Contact Details</span>", Page)
        Assert.Matches("<div id=""RadMultiPage1""[\s\S]*name=""FirstName""[\s\S]*name=""Notes""", Page)
        Assert.Contains("RequiredFieldValidator1.controltovalidate = ""FirstName""", Page)
        Assert.Contains("RequiredFieldValidator2.controltovalidate = ""EmailAddress""", Page)
    End Sub

    <Fact>
    Public Sub OpenForm_GlobalForAUserWithoutGlobalContacts_SelectsNoType()
        Dim Page As String = OpenForm("alice", False, "Global")

        Assert.DoesNotContain("checked", RadioButton(Page, "Global"))
        Assert.DoesNotContain("checked", RadioButton(Page, "Personal"))
        Assert.Contains("disabled=""disabled""", RadioButton(Page, "Global"))
    End Sub

    <Fact>
    Public Sub OpenForm_WithoutASignedInUser_RedirectsToSignIn()
        Dim Response As HttpResponseMessage = Client.GetAsync("/addressbook/add.aspx?ContactType=Personal").Result

        Assert.Equal(HttpStatusCode.Found, Response.StatusCode)
        ' The sign-in URL comes from forms authentication, and ReturnUrl holds only the path,
        ' without the ContactType query, with its slashes encoded as %2f.
        Assert.Equal("/signin.aspx?ReturnUrl=%2faddressbook%2fadd.aspx", Response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub VisibilityButton_TogglesThePassphraseBetweenHiddenAndPlainText()
        Dim Page As String = OpenForm("alice", False, "Personal")
        ' Click posts the image button's x and y coordinates, as a browser reports that click, and
        ' resends the passphrase. Each call posts the hidden fields of the page it is given, so
        ' the second click starts from the first click's state.
        Dim Click = Function(Form As String) PostBack(Form, "Personal", New Dictionary(Of String, String) From {
            {"Passphrase", "open sesame"}, {"VisibilityButton.x", "4"}, {"VisibilityButton.y", "4"}}).Content.ReadAsStringAsync().Result

        Dim Shown As String = Click(Page)
        Assert.Matches("<input type=""text""[^>]*name=""Passphrase""[^>]*value=""open sesame""", Shown)
        Assert.Matches("id=""VisibilityButton""[^>]*src=""../images/zoomout.png""", Shown)

        Dim Hidden As String = Click(Shown)
        Assert.Matches("<input type=""password""[^>]*name=""Passphrase""[^>]*value=""open sesame""", Hidden)
        Assert.Matches("id=""VisibilityButton""[^>]*src=""../images/zoomin.png""", Hidden)
    End Sub

    <Fact>
    Public Sub Save_PersonalContact_StoresEveryFieldWithTheUserAsOwner()
        Dim FirstName As String = "Ann " & Guid.NewGuid().ToString()
        Dim Values As String() = {FirstName, "Lee", "ann@example.org", "Acme", "555 0100", "555 0101", "1 Main St", "Springfield", "IL", "62701", "USA", "Met at a fair", "swordfish"}
        Dim Names As String() = {"FirstName", "Surname", "EmailAddress", "Company", "BusinessPhone", "PersonalPhone", "Street", "City", "State", "Zipcode", "Country", "Notes", "Passphrase"}
        Dim Fields As Dictionary(Of String, String) = Names.Zip(Values).ToDictionary(Function(Pair) Pair.First, Function(Pair) Pair.Second)
        ' __EVENTTARGET names SaveButton as the postback's source, as the page's postback script
        ' would.
        Fields("__EVENTTARGET") = "SaveButton"

        Dim Response As HttpResponseMessage = PostBack(OpenForm("alice", False, "Personal"), "Personal", Fields)

        Assert.Equal("/addressbook/default.aspx?contacttype=Personal", Response.Headers.Location.OriginalString)
        ' Exactly one row is expected: the thirteen posted values, then the requested type and
        ' alice as owner.
        Assert.Equal({Values.Concat({"Personal", "alice"}).ToArray()}, StoredContacts(FirstName))
    End Sub

    <Fact>
    Public Sub Save_GlobalContact_StoresItWithoutAnOwner()
        Dim FirstName As String = "Bob " & Guid.NewGuid().ToString()
        Dim Page As String = OpenForm("carol", True, "Global")
        Assert.Contains("checked=""checked""", RadioButton(Page, "Global"))
        Assert.DoesNotContain("disabled", RadioButton(Page, "Global"))

        ' Only these fields, the page's hidden fields and Notes are posted; ContactType is posted
        ' too, since carol's Global button is enabled.
        Dim Response As HttpResponseMessage = PostBack(Page, "Global", New Dictionary(Of String, String) From {
            {"__EVENTTARGET", "SaveButton"}, {"FirstName", FirstName}, {"EmailAddress", "bob@example.org"}, {"ContactType", "Global"}})

        Assert.Equal("/addressbook/default.aspx?contacttype=Global", Response.Headers.Location.OriginalString)
        Dim Stored As String() = Assert.Single(StoredContacts(FirstName))
        ' Index 11 is Notes, posted from the form's textarea and stored as an empty string.
        Assert.Equal("", Stored(11))
        ' Indices 13 and 14 are ContactType and UserID; a Global contact stores no owner.
        Assert.Equal({"Global", ""}, Stored.Skip(13))
    End Sub

    <Fact>
    Public Sub Cancel_ReturnsToTheListAndStoresNothing()
        Dim FirstName As String = "Dan " & Guid.NewGuid().ToString()

        Dim Response As HttpResponseMessage = PostBack(OpenForm("alice", False, "Personal"), "Personal", New Dictionary(Of String, String) From {
            {"__EVENTTARGET", "CancelButton"}, {"FirstName", FirstName}, {"EmailAddress", "dan@example.org"}})

        Assert.Equal("/addressbook/default.aspx?contacttype=Personal", Response.Headers.Location.OriginalString)
        Assert.Empty(StoredContacts(FirstName))
    End Sub

End Class
