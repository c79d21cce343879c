' Tests of the service operations, through each client against the licence web service stand-in.
Public Class ServiceTests

    ''' <summary>
    ''' Each theory runs once per client kind, and each test opens its own StandIn inside Using, so
    ''' records added here are gone when it is disposed.
    ''' </summary>
    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub AdminAccount(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            ' The returned identifier is kept because UpdateAdminInfo and UpdateAdminPwd below
            ' need it alongside the key.
            Dim guid = AddAdmin(c, Mail, Key)
            AddAdmin(c, "cid@example.com", "key-2", "pw2")
            ' A second account with an existing mail is refused even when its key is new.
            Assert.StartsWith("ERROR:", AddAdmin(c, Mail, "key-3"))
            ' aLogin answers with the account's number in the order the accounts were added (1,
            ' then 2), and with 0 when the password belongs to a different account.
            Assert.Equal(1, c.aLogin(Mail, "pw"))
            Assert.Equal(2, c.aLogin("cid@example.com", "pw2"))
            Assert.Equal(0, c.aLogin(Mail, "pw2"))
            Assert.Equal(2, c.WebServiceLogin("cid@example.com", "key-2"))
            ' WebServiceLogin needs the mail and the key of the same account; the second account's
            ' key with the first account's mail gives 0.
            Assert.Equal(0, c.WebServiceLogin(Mail, "key-2"))
            Assert.Equal("OK", c.UpdateAdminInfo(Key, guid, "Ann", "", "", "", "", "", "", "", "", "", "ann2@example.com", "", "", ""))
            ' After the mail change, the old key still logs in under the new mail.
            Assert.Equal(1, c.WebServiceLogin("ann2@example.com", Key))
            ' A key from another account cannot change this account's password.
            Assert.StartsWith("ERROR:", c.UpdateAdminPwd("key-2", guid, "new"))
            Assert.Equal("OK", c.UpdateAdminPwd(Key, guid, "new"))
            Assert.Equal(1, c.aLogin("ann2@example.com", "new"))
            Assert.Equal("OK", c.SendEmail("ann2@example.com", Key, "Hello", "Title"))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub EndUsers(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            Dim bob = AddUser(c, "bob", money:="5")
            AddUser(c, "amy")
            Assert.StartsWith("ERROR:", AddUser(c, "bob"))
            ' Yes/no answers come back as the strings "True" and "False", not as Booleans.
            Assert.Equal("True", c.CheckUserExists("bob", Mail, Key))
            Assert.Equal("False", c.CheckUserExists("zed", Mail, Key))
            Assert.Equal("OK", c.UserLogin("bob", "pw", Mail, Key))
            Assert.StartsWith("ERROR:", c.UserLogin("bob", "nope", Mail, Key))
            Assert.Equal("OK", c.UserLoginBySQuestion("bob", "bob@example.com", "pet?", "cat", Mail, Key))
            Assert.Equal("bob@example.com", c.GetUserDetails(Mail, Key, "bob").Email)
            Assert.Equal("bob", c.GetUserDetailsByUserID(Mail, Key, bob).UserName)
            ' The login attempt below is refused after this update, so the values written here
            ' block that user's login.
            Assert.Equal("OK", c.UpdateUser(Mail, Key, "0", "amy", "pw", "amy@example.com", "Amy", "", "", "", "", "", "", "", "", "", "", "", "1", "True", "True"))
            Assert.StartsWith("ERROR:", c.UserLogin("amy", "pw", Mail, Key))
            Assert.Equal("OK", c.UpdateUserPassword(Mail, Key, "bob", "pw2"))
            Assert.Equal("OK", c.UserLogin("bob", "pw2", Mail, Key))
            ' Money is found by mail and the new balance comes back as text: 5 + 2.5 = 7.5.
            Assert.Equal("7.5", c.UserAddMoney(Mail, Key, "2.5", "bob@example.com"))
            ' The second user was added without money, so adding 1 gives a balance of 1.
            Assert.Equal("1", c.UserAddMoneyByUserName(Mail, Key, "1", "amy"))
            Dim pages = 0, rows = 0
            ' The fourth argument is the page number and the fifth the page size: with two users,
            ' one row per page and names in descending order, page 1 holds only the first user,
            ' and the out values report 2 pages and 2 rows.
            Dim page = c.ListUsers(Mail, Key, 0, 1, 1, "UserName", "DESC", pages, rows)
            Assert.Equal("bob", Assert.Single(page).UserName)
            Assert.Equal(2, pages)
            Assert.Equal(2, rows)
            ' Page 3 of two one-row pages lies past the end and is empty.
            Assert.Empty(c.ListUsers(Mail, Key, 0, 3, 1, "UserName", "ASC", pages, rows))
            Assert.Equal("OK", c.DeleteUser(Mail, Key, "amy"))
            Assert.Equal("False", c.CheckUserExists("amy", Mail, Key))
            ' Details of a deleted user come back as Nothing rather than as an error string.
            Assert.Null(c.GetUserDetails(Mail, Key, "amy"))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub Revocation(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            AddUser(c, "bob")
            AddUser(c, "amy")
            ' AddProfile returns the new profile's ID as text, so it is converted for the Integer
            ' parameters below.
            Dim profile = CInt(AddProfile(c, "Book"))
            ' "True" revokes the user; "0" further down reverses it.
            Assert.Equal("OK", c.RevokeEndUserLicense(Mail, Key, "bob", "True"))
            Assert.Equal("True", c.CheckUserIsRevoked(Mail, Key, "bob"))
            Assert.Equal("False", c.CheckUserIsRevoked(Mail, Key, "amy"))
            Assert.Equal("False", c.CheckUserIsRevokedByLicenseProfileID(Mail, Key, "amy", profile))
            ' The seed of the only profile in list 0 is what the per-profile check matches
            ' against.
            Dim seed = c.ListLicenseProfiles(Mail, Key, 0)(0).YourSeedID
            ' The revoked seeds are a comma-separated list; one matching entry is enough, as the
            ' next assertion shows.
            Assert.Equal("OK", c.UpdateUserRevokeSeedIDs(Mail, Key, "amy", "other," & seed))
            Assert.Equal("True", c.CheckUserIsRevokedByLicenseProfileID(Mail, Key, "amy", profile))
            Assert.Equal("OK", c.RevokeEndUserLicense(Mail, Key, "bob", "0"))
            ' Reversing the revocation also clears the per-profile check.
            Assert.Equal("False", c.CheckUserIsRevokedByLicenseProfileID(Mail, Key, "bob", profile))
            ' An unknown user is answered with an error string, not "False".
            Assert.StartsWith("ERROR:", c.CheckUserIsRevoked(Mail, Key, "zed"))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub UserGroups(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            ' The new group's ID comes back as text; the final two arguments are stored as
            ' CustomerID and BindNum, checked below.
            Dim first = CInt(c.AddUserGroup(Mail, Key, "Readers", 1.0, 2.0, True, 7, 3))
            Dim second = CInt(c.AddUserGroup(Mail, Key, "Staff", 0.0, 0.0, False, 0, 0))
            Dim details = c.GetUserGroupDetails(Mail, Key, first)
            Assert.Equal("Readers", details.GroupName)
            Assert.True(details.RequireLogin)
            Assert.Equal(7, details.CustomerID)
            Assert.Equal("OK", c.UpdateUserGroup(Mail, Key, second, "Team", "", "", True, 0, 5))
            Assert.Equal(5, c.GetUserGroupDetails(Mail, Key, second).BindNum)
            Dim names As New List(Of String)
            For Each group In c.ListUserGroups(Mail, Key)
                names.Add(group.GroupName)
            Next
            ' Groups list in the order they were added, with the second group under its new name.
            Assert.Equal({"Readers", "Team"}, names)
            Assert.Equal("OK", c.DeleteUserGroup(Mail, Key, first))
            Assert.Null(c.GetUserGroupDetails(Mail, Key, first))
            ' Updating a deleted group fails with an error string.
            Assert.StartsWith("ERROR:", c.UpdateUserGroup(Mail, Key, first, "Gone", "", "", False, 0, 0))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub LicenceProfiles(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            Dim book = AddProfile(c, "Book")
            Dim film = AddProfile(c, "Film")
            Dim name As String = Nothing, product As String = Nothing
            ' Name and product are returned through the two ByRef arguments, and the call itself
            ' returns "OK".
            Assert.Equal("OK", c.GetLicenseProfileDetails(Mail, Key, film, name, product))
            Assert.Equal("Film", name)
            Assert.Equal("Film-product", product)
            Assert.Equal("OK", c.UpdateLicenseProfile(Mail, Key, film, "Movie", "m-1", "2"))
            Assert.Equal(2, c.ListLicenseProfiles(Mail, Key, 0).Count)
            ' The text form has one "ID,name,product" line per profile, joined by a line feed with
            ' none after the last line.
            Assert.Equal(book & ",Book,Book-product" & vbLf & film & ",Movie,m-1", c.ListLicenseProfilesAsString(Mail, Key, 0))
            Dim group = CInt(c.AddUserGroup(Mail, Key, "Readers", 0.0, 0.0, False, 0, 0))
            Assert.Equal("OK", c.AddLicenseProfileToGroup(Mail, Key, CInt(book), group))
            ' List 0 holds every profile, while a group ID lists only the profiles added to that
            ' group.
            Assert.Equal(book, Assert.Single(c.ListLicenseProfiles(Mail, Key, group)).LicenseProfileID)
            Assert.Equal("OK", c.RemoveLicenseProfilesFromGroup(Mail, Key, group))
            Assert.Empty(c.ListLicenseProfiles(Mail, Key, group))
            Assert.Equal("OK", c.DeleteLicenseProfile(Mail, Key, CInt(film)))
            ' A deleted profile's details are refused with an error string, not Nothing.
            Assert.StartsWith("ERROR:", c.GetLicenseProfileDetails(Mail, Key, film, name, product))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub Rights(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            ' AddRight takes the client kind because the right's parameter lists differ per
            ' client; its optional fourth argument turns on the block list, which
            ' GetBlocklistOfRight reports below.
            Dim view = AddRight(c, kind, "View", "1")
            Dim print = AddRight(c, kind, "Print")
            Dim details = c.GetRights(Mail, Key, CInt(view))
            Assert.Equal("View", details.RightsDescription)
            ' These values come from AddRight, since only the description is passed here.
            Assert.Equal(3, details.Playcount)
            Assert.Equal(1.5D, details.Price)
            Assert.True(details.AllowPrint)
            Assert.Equal(2, details.RandomFrequency)
            Assert.Equal(New Date(2026, 1, 1), details.BeginDate)
            Assert.Contains("RightsDescription=View", c.GetRightsReturnString(Mail, Key, CInt(view)))
            Assert.Equal("True", c.GetBlocklistOfRight(Mail, Key, CInt(view)))
            Assert.Equal("False", c.GetBlocklistOfRight(Mail, Key, CInt(print)))

            ' values holds the update's arguments in order, so the three leading inserts make
            ' index 3 the description.
            Dim values = RightValues(kind, "Look", "0")
            values.InsertRange(0, {Mail, Key, view})
            ' CallByName resolves the method on the client at run time, so one argument list
            ' serves either client kind.
            Assert.Equal("OK", CallByName(c, "UpdateRight", CallType.Method, values.ToArray()))
            Assert.Equal("Look", c.GetRights(Mail, Key, CInt(view)).RightsDescription)
            values(3) = "Look, no VM"
            ' The variant that disables virtual machines takes one extra argument at index 23.
            values.Insert(23, "1")
            Assert.Equal("OK", CallByName(c, "UpdateRightWithDisableVirtualMachine", CallType.Method, values.ToArray()))
            Assert.Equal("Look, no VM", c.GetRights(Mail, Key, CInt(view)).RightsDescription)
            values.RemoveAt(23)
            values(3) = "Print twice"
            ' That argument is removed again, and the print-count variant takes two extra
            ' arguments at index 19 instead.
            values.InsertRange(19, {"2", "1"})
            Assert.Equal("OK", CallByName(c, "UpdateRightWithPrintCount", CallType.Method, values.ToArray()))
            Assert.Contains("Print twice", c.GetRightsReturnString(Mail, Key, CInt(view)))

            Dim profile = CInt(AddProfile(c, "Book"))
            Assert.Equal("OK", c.AddRightToLicenseProfile(Mail, Key, CInt(view), profile))
            Assert.Equal("OK", c.AddRightToLicenseProfile(Mail, Key, CInt(print), profile))
            Assert.Equal(2, c.ListRights(Mail, Key, profile).Count)
            ' Rights list in the order they were attached, as "ID,description" lines joined by a
            ' line feed.
            Assert.Equal(view & ",Print twice" & vbLf & print & ",Print", c.ListRightsAsString(Mail, Key, profile))
            Assert.Equal("OK", c.RemoveRightsFromLicenseProfile(Mail, Key, profile))
            Assert.Empty(c.ListRights(Mail, Key, profile))
            Assert.Equal("OK", c.DeleteRight(Mail, Key, CInt(print)))
            Assert.Null(c.GetRights(Mail, Key, CInt(print)))
            ' Deleting the same right twice fails the second time.
            Assert.StartsWith("ERROR:", c.DeleteRight(Mail, Key, CInt(print)))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub PackagingParameters(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            AddProfile(c, "Book")
            Dim film = AddProfile(c, "Film")
            ' The parameters are line-feed-separated "name=value" pairs that begin with the
            ' profile ID and then a KeyID entry.
            Assert.StartsWith("LicenseProfileID=" & film & vbLf & "KeyID=", c.GetPackagerParams(Mail, Key, film))
            Dim params As String = Nothing, input As String = Nothing, output As String = Nothing
            ' The three outputs come back through ByRef arguments; the input and output names are
            ' encoded, so the plain file name is absent.
            Assert.Equal("OK", c.GetPackagerEncryptedParams(Mail, Key, film, "in.pdf", "out.pdf", params, input, output))
            Assert.NotEqual(input, output)
            Assert.DoesNotContain("in.pdf", input)
            ' The encrypted parameters decode back to the profile ID only with the key they were
            ' made with.
            Assert.Equal(film, c.GetLicenseProfileIDByEncryptID(Mail, Key, params, Key))
            Assert.StartsWith("ERROR:", c.GetLicenseProfileIDByEncryptID(Mail, Key, params, "another key"))
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub LicenceRequestsAreRefused(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            AddUser(c, "bob")
            Dim profile = AddProfile(c, "Book")
            Dim message As String = Nothing
            ' Every licence request is refused; the same message is returned and also written to
            ' the ByRef message argument.
            Dim answer = c.getLicenseRemoteToTableWithVersionWithMac(Mail, Key, profile, "pc", "1", "bob", "Bob", "0", message, "10.0.0.1", "win", "pdf", "5", "aa-bb")
            Assert.Equal("ERROR: this stand-in issues no licences", answer)
            Assert.Equal(answer, message)
            c.RevokeEndUserLicense(Mail, Key, "bob", "True")
            ' Once the user is revoked, the refusal names the revocation, and for an unknown user
            ' it names the user instead.
            c.getLicenseForHHMeet(Mail, Key, profile, "pc", "1", "bob", "Bob", "0", message, "10.0.0.1", "win", "pdf", "5")
            Assert.Equal("ERROR: the user is revoked", message)
            c.getLicenseForHHMeet(Mail, Key, profile, "pc", "1", "zed", "Zed", "0", message, "10.0.0.1", "win", "pdf", "5")
            Assert.Equal("ERROR: no such user zed", message)
        End Using
    End Sub

    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub Reports(kind As String)
        Using service As New StandIn()
            Dim c = service.Client(kind)
            AddAdmin(c, Mail, Key)
            AddUser(c, "bob", money:="4")
            AddUser(c, "amy", money:="1.5")
            Dim message As String = Nothing
            For Each user In {"bob", "amy"}
                ' Both requests are refused, yet each is still counted in the report below.
                c.getLicenseRemoteToTableWithVersionWithMac(Mail, Key, "1", "pc", "1", user, user, "0", message, "10.0.0.1", "win", "pdf", "5", "aa")
            Next
            Dim report = c.GetReportDetails(Mail, Key)
            Assert.Equal(2, report.CountToday)
            Assert.Equal(2, report.CountThisMonth)
            Assert.Equal(0, report.CountYesterday)
            ' The balance is the sum of both users' money: 4 + 1.5 = 5.5.
            Assert.Equal(5.5D, report.Balance)
            Dim day = Date.Today.ToString("yyyy-MM-dd")
            Dim pages = 0, rows = 0
            ' Sorted ascending by login name with one row per page, page 1 holds only the second
            ' user's comma-separated row, among 2 rows on 2 pages.
            Dim page = c.ListReports(Mail, Key, day, day, 0, 1, 1, "UserLoginName", "ASC", pages, rows)
            Assert.Contains(",amy,", CStr(Assert.Single(page)))
            Assert.Equal(2, pages)
            Assert.Equal(2, rows)
            ' A date range with no requests gives an empty page and sets the row count to 0.
            Assert.Empty(c.ListReports(Mail, Key, "2020-01-01", "2020-01-02", 0, 1, 10, "", "ASC", pages, rows))
            Assert.Equal(0, rows)
            ' A wrong key gives Nothing rather than an error string.
            Assert.Null(c.GetReportDetails(Mail, "wrong key"))
        End Using
    End Sub

    <Fact>
    Public Sub MachineBindings()
        Using service As New StandIn()
            ' These binding calls are tested on the CN client only, so the client is declared with
            ' that type.
            Dim c As DRMX_CN.CalvefenLicenseServiceSoapClient = service.Client("CN")
            AddAdmin(c, Mail, Key)
            AddUser(c, "bob")
            Dim book = AddProfile(c, "Book")
            Dim film = AddProfile(c, "Film")
            Dim message As String = Nothing
            ' Even refused requests record a binding of machine and MAC for the user and profile
            ' ID.
            c.getLicenseRemoteToTableWithVersionWithMac(Mail, Key, book, "pc-1", "1", "bob", "Bob", "0", message, "", "win", "pdf", "5", "mac-1")
            c.getLicenseRemoteToTableWithVersionWithMac(Mail, Key, film, "pc-2", "1", "bob", "Bob", "0", message, "", "win", "pdf", "5", "mac-2")
            ' The lookup is made with the profile ID, and the first profile's line excludes the
            ' second profile's MAC.
            Dim line = c.ListBindingForUserAndSeedID(Mail, Key, "bob", book)
            Assert.Contains(",pc-1,mac-1,", line)
            Assert.DoesNotContain("mac-2", line)
            Assert.StartsWith("ERROR:", c.DeleteClientInfoByInfoID(Mail, Key, "999"))
            ' The first comma-separated field of a binding line is the ID that
            ' DeleteClientInfoByInfoID takes.
            Assert.Equal("OK", c.DeleteClientInfoByInfoID(Mail, Key, line.Split(","c)(0)))
            Assert.Equal("", c.ListBindingForUserAndSeedID(Mail, Key, "bob", book))
            Assert.Equal("OK", c.DeleteUserBind(Mail, Key, "bob", film))
            Assert.Equal("", c.ListBindingForUserAndSeedID(Mail, Key, "bob", film))
            ' getLicenseForHHMeet records a binding too, although it passes no MAC.
            c.getLicenseForHHMeet(Mail, Key, book, "pc-3", "1", "bob", "Bob", "0", message, "", "win", "pdf", "5")
            Assert.Contains(",pc-3,", c.ListBindingForUserAndSeedID(Mail, Key, "bob", book))
            Assert.Equal("OK", c.DeleteUserAllBind(Mail, Key, "bob"))
            Assert.Equal("", c.ListBindingForUserAndSeedID(Mail, Key, "bob", book))
            Assert.StartsWith("ERROR:", c.DeleteUserAllBind(Mail, Key, "zed"))
        End Using
    End Sub

    ' The configured endpoints of src/app.config, the test's App.config: the stand-in runs on
    ' their port; a name and an address reach a second one.
    <Theory, InlineData("CN"), InlineData("EN")>
    Public Sub ClientsFromConfiguration(kind As String)
        Dim name = "CalvefenLicenseServiceSoap_" & kind
        ' Declared As Object so that either generated client type can be stored, with its members
        ' bound at run time.
        Dim fromDefault, fromName, fromAddress As Object
        Using other As New StandIn()
            If kind = "CN" Then
                fromDefault = New DRMX_CN.CalvefenLicenseServiceSoapClient()
                fromName = New DRMX_CN.CalvefenLicenseServiceSoapClient(name)
                fromAddress = New DRMX_CN.CalvefenLicenseServiceSoapClient(name, other.Address)
            Else
                fromDefault = New DRMX_EN.CalvefenLicenseServiceSoapClient()
                fromName = New DRMX_EN.CalvefenLicenseServiceSoapClient(name)
                fromAddress = New DRMX_EN.CalvefenLicenseServiceSoapClient(name, other.Address)
            End If
            Using service As New StandIn(fromDefault.Endpoint.Address.Uri.Port)
                AddAdmin(fromDefault, Mail, Key)
                Assert.Equal(1, fromName.WebServiceLogin(Mail, Key))
                Assert.Equal(0, fromAddress.WebServiceLogin(Mail, Key))
            End Using
        End Using
    End Sub
End Class
