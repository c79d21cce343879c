' Stand-in for the licence web service: the records, kept in memory for as long as the process
' runs, and the answer to each operation. Every operation but the admin's own checks the admin's
' e-mail and key; each admin sees only its own records. It never issues a licence.
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text

Public Class LicenseStore

    ' A failure: "ERROR: " and its text for a String result, else 0 or Nothing.
    Private Class Refusal
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Private Class Fields
        Private ReadOnly values As Dictionary(Of String, String)
        Public ReadOnly Out As New Dictionary(Of String, Object)

        Public Sub New(values As Dictionary(Of String, String))
            Me.values = values
        End Sub

        Default Public ReadOnly Property Item(name As String) As String
            Get
                Dim value As String = Nothing
                values.TryGetValue(name, value)
                Return value
            End Get
        End Property

        Public ReadOnly Property Names As IEnumerable(Of String)
            Get
                Return values.Keys
            End Get
        End Property

        Public Function Int(name As String) As Integer
            Dim value As Integer
            Integer.TryParse(Me(name), NumberStyles.Integer, CultureInfo.InvariantCulture, value)
            Return value
        End Function

        Public Function Dec(name As String) As Decimal
            Dim value As Decimal
            Decimal.TryParse(Me(name), NumberStyles.Number, CultureInfo.InvariantCulture, value)
            Return value
        End Function
    End Class

    Private Class Admin
        Public Number As Integer
        Public GUID, Email, Password, Key As String
    End Class

    Private Class User
        Public ID As Integer
        Public Details As UserDetails
        Public Revoked As Boolean
        Public RevokeSeedIDs As String = ""
    End Class

    Private Class Profile
        Public AdminID As Integer
        Public Details As LicenseProfileDetails
        Public ProductID, SecurityVersion, ForceInternet As String
        Public Groups As New HashSet(Of Integer)
    End Class

    Private Class Right
        Public ID, AdminID As Integer
        Public Values As New Dictionary(Of String, String)
        Public Profiles As New HashSet(Of Integer)
    End Class

    Private Class LicenseRequest
        Public AdminID As Integer
        Public Property Time As Date
        Public Property UserLoginName As String
        Public Property ProfileID As String
        Public Property RightsID As String
        Public Property GroupID As String
        Public Property IP As String
        Public Property Platform As String
        Public Property ClientInfo As String
        Public Property Mac As String
    End Class

    Private Class Binding
        Public InfoID, AdminID As Integer
        Public UserLoginName, SeedID, ClientInfo, Mac As String
        Public Time As Date
    End Class

    ' Request field names that stand under another name in RightsDetails.
    Private Shared ReadOnly RightsNames As New Dictionary(Of String, String) From {
        {"Description", "RightsDescription"}, {"PlayCount", "Playcount"}, {"RightsPrice", "Price"}, {"RandomFrquency", "RandomFrequency"}}

    Private ReadOnly admins As New List(Of Admin)
    Private ReadOnly users As New List(Of User)
    Private ReadOnly groups As New List(Of GroupDetails)
    Private ReadOnly profiles As New List(Of Profile)
    Private ReadOnly rights As New List(Of Right)
    Private ReadOnly requests As New List(Of LicenseRequest)
    Private ReadOnly bindings As New List(Of Binding)
    Private lastID As Integer

    ''' <summary>
    ''' The project's response body for the operation, filled from the answer; Nothing for an
    ''' operation that the contract does not have.
    ''' </summary>
    Public Function Handle(operation As String, values As Dictionary(Of String, String)) As Object
        Dim bodyType = GetType(UserDetails).Assembly.GetType(GetType(UserDetails).Namespace & "." & operation & "ResponseBody")
        If bodyType Is Nothing Then Return Nothing
        Dim f As New Fields(values)
        Dim body = Activator.CreateInstance(bodyType)
        Dim resultField = bodyType.GetField(operation & "Result")
        Try
            SyncLock Me
                resultField.SetValue(body, Answer(operation, f))
            End SyncLock
            For Each value In f.Out
                bodyType.GetField(value.Key).SetValue(body, value.Value)
            Next
        Catch refused As Refusal
            If resultField.FieldType Is GetType(String) Then resultField.SetValue(body, "ERROR: " & refused.Message)
        End Try
        Return body
    End Function

    Private Function Answer(operation As String, f As Fields) As Object
        Select Case operation
            Case "AddNewAdmin"
                If admins.Any(Function(a) a.Email = f("email")) Then Throw New Refusal("the e-mail " & f("email") & " has an admin already")
                Dim created As New Admin With {.Number = admins.Count + 1, .Email = f("email"), .Password = f("password"), .Key = f("WebServiceAuthStr"),
                                               .GUID = If(String.IsNullOrEmpty(f("GUID")), Guid.NewGuid().ToString(), f("GUID"))}
                admins.Add(created)
                Return created.GUID
            Case "UpdateAdminInfo", "UpdateAdminPwd"
                Dim found = admins.FirstOrDefault(Function(a) a.GUID = f("GUID") AndAlso a.Key = f("WebServiceAuthStr"))
                If found Is Nothing Then Throw New Refusal("no admin has that GUID and key")
                If operation = "UpdateAdminPwd" Then found.Password = f("Password") Else If Not String.IsNullOrEmpty(f("Email")) Then found.Email = f("Email")
                Return "OK"
            Case "aLogin"
                Dim found = admins.FirstOrDefault(Function(a) a.Email = f("Email") AndAlso a.Password = f("Pwd"))
                Return If(found Is Nothing, 0, found.Number)
        End Select

        Dim email = If(f("AdminEmail"), f("Email"))
        Dim admin = admins.FirstOrDefault(Function(a) Not String.IsNullOrEmpty(email) AndAlso a.Email = email AndAlso a.Key = If(f("WebServiceAuthStr"), f("AuthStr")))
        If admin Is Nothing Then Throw New Refusal("wrong admin e-mail or key")

        Select Case operation
            Case "WebServiceLogin"
                Return admin.Number
            Case "SendEmail"
                Console.WriteLine("SendEmail for " & admin.Email & ": " & f("Title") & vbLf & f("Body"))
                Return "OK"

            Case "AddNewUser"
                If FindUser(admin, f("UserLoginName")) IsNot Nothing Then Throw New Refusal("the login name " & f("UserLoginName") & " is taken")
                lastID += 1
                Dim created As New User With {.ID = lastID, .Details = New UserDetails With {
                    .UserName = f("UserLoginName"), .RegisterDate = Date.Now, .AdminID = admin.Number, .Money = f.Dec("Money")}}
                SetUser(created.Details, f)
                users.Add(created)
                Return CStr(created.ID)
            Case "UpdateUser"
                SetUser(UserOf(admin, f("UserLoginName")).Details, f)
                Return "OK"
            Case "UpdateUserPassword"
                UserOf(admin, f("UserLoginName")).Details.Password = f("UserPassword")
                Return "OK"
            Case "GetUserDetails"
                Return FindUser(admin, f("UserLoginName"))?.Details
            Case "GetUserDetailsByUserID"
                Return AdminUsers(admin).FirstOrDefault(Function(u) u.ID = f.Int("UserID"))?.Details
            Case "CheckUserExists"
                Return (FindUser(admin, f("UserName")) IsNot Nothing).ToString()
            Case "UserLogin"
                Dim user = UserOf(admin, f("UserName"))
                If user.Details.Password <> f("Password") Then Throw New Refusal("wrong password")
                Return LoginAnswer(user)
            Case "UserLoginBySQuestion"
                Dim user = UserOf(admin, f("UserName"))
                If user.Details.Email <> f("Email") OrElse user.Details.SQuestion <> f("SQuestion") OrElse user.Details.SAnswer <> f("SAnswer") Then
                    Throw New Refusal("wrong e-mail, question or answer")
                End If
                Return LoginAnswer(user)
            Case "UserAddMoney", "UserAddMoneyByUserName"
                Dim user = If(operation = "UserAddMoney",
                              AdminUsers(admin).FirstOrDefault(Function(u) u.Details.Email = f("UserEmail")),
                              FindUser(admin, f("UserName")))
                If user Is Nothing Then Throw New Refusal("no such user")
                user.Details.Money += f.Dec("Money")
                Return user.Details.Money.ToString(CultureInfo.InvariantCulture)
            Case "ListUsers"
                Dim group = f.Int("GroupID")
                Return Listed(Page(AdminUsers(admin).Select(Function(u) u.Details).Where(Function(d) group = 0 OrElse d.GroupID = group), f))
            Case "DeleteUser"
                users.Remove(UserOf(admin, f("UserLoginName")))
                Return "OK"

            Case "RevokeEndUserLicense"
                UserOf(admin, f("UserLoginName")).Revoked = IsFlag(f("IsRevoke"))
                Return "OK"
            Case "CheckUserIsRevoked"
                Return UserOf(admin, f("UserLoginName")).Revoked.ToString()
            Case "UpdateUserRevokeSeedIDs"
                UserOf(admin, f("UserLoginName")).RevokeSeedIDs = If(f("RevokeSeedIDs"), "")
                Return "OK"
            Case "CheckUserIsRevokedByLicenseProfileID"
                Dim user = UserOf(admin, f("UserLoginName"))
                Return IsRevoked(user, ProfileOf(admin, f.Int("LicenseProfileID"))).ToString()

            Case "AddUserGroup"
                lastID += 1
                Dim created As New GroupDetails With {.GroupID = lastID, .AdminID = admin.Number}
                SetGroup(created, f)
                groups.Add(created)
                Return CStr(created.GroupID)
            Case "UpdateUserGroup"
                SetGroup(GroupOf(admin, f.Int("GroupID")), f)
                Return "OK"
            Case "GetUserGroupDetails"
                Return FindGroup(admin, f.Int("GroupID"))
            Case "ListUserGroups"
                Return Listed(groups.Where(Function(g) g.AdminID = admin.Number))
            Case "DeleteUserGroup"
                groups.Remove(GroupOf(admin, f.Int("GroupID")))
                For Each p In profiles
                    p.Groups.Remove(f.Int("GroupID"))
                Next
                Return "OK"

            Case "AddLicenseProfile"
                lastID += 1
                Dim created As New Profile With {.AdminID = admin.Number, .ProductID = f("YourProductID"), .ForceInternet = f("ForceInternet"),
                    .Details = New LicenseProfileDetails With {.LicenseProfileID = CStr(lastID), .LicenseProfileName = f("ProfileName"),
                        .KeyID = Guid.NewGuid().ToString(), .YourSeedID = Guid.NewGuid().ToString("N").Substring(0, 16), .CreateDate = Date.Now}}
                profiles.Add(created)
                Return created.Details.LicenseProfileID
            Case "UpdateLicenseProfile"
                Dim p = ProfileOf(admin, f.Int("ProfileID"))
                p.Details.LicenseProfileName = f("ProfileName")
                p.ProductID = f("YourProductID")
                p.SecurityVersion = f("SecurityVersion")
                Return "OK"
            Case "GetLicenseProfileDetails"
                Dim p = ProfileOf(admin, f.Int("ProfileID"))
                f.Out("ProfileName") = p.Details.LicenseProfileName
                f.Out("YourProductID") = p.ProductID
                Return "OK"
            Case "ListLicenseProfiles"
                Return Listed(ProfilesOfGroup(admin, f.Int("GroupID")).Select(Function(p) p.Details))
            Case "ListLicenseProfilesAsString"
                Return Lines(ProfilesOfGroup(admin, f.Int("GroupID")).Select(Function(p) p.Details.LicenseProfileID & "," & p.Details.LicenseProfileName & "," & p.ProductID))
            Case "AddLicenseProfileToGroup"
                Dim p = ProfileOf(admin, f.Int("LicenseProfileID"))
                p.Groups.Add(GroupOf(admin, f.Int("GroupID")).GroupID)
                Return "OK"
            Case "RemoveLicenseProfilesFromGroup"
                Dim id = GroupOf(admin, f.Int("GroupID")).GroupID
                For Each p In profiles.Where(Function(x) x.AdminID = admin.Number)
                    p.Groups.Remove(id)
                Next
                Return "OK"
            Case "DeleteLicenseProfile"
                Dim p = ProfileOf(admin, f.Int("ProfileID"))
                profiles.Remove(p)
                For Each r In rights
                    r.Profiles.Remove(f.Int("ProfileID"))
                Next
                Return "OK"

            Case "AddRight"
                lastID += 1
                Dim created As New Right With {.ID = lastID, .AdminID = admin.Number}
                StoreRight(created, f)
                rights.Add(created)
                Return CStr(created.ID)
            Case "UpdateRight", "UpdateRightWithDisableVirtualMachine", "UpdateRightWithPrintCount"
                StoreRight(RightOf(admin, f.Int("RightsID")), f)
                Return "OK"
            Case "GetRights"
                Dim r = FindRight(admin, f.Int("RightsID"))
                Return If(r Is Nothing, Nothing, Details(r))
            Case "GetRightsReturnString"
                Dim d = Details(RightOf(admin, f.Int("RightsID")))
                Return Lines(GetType(RightsDetails).GetProperties().
                    Where(Function(p) p.IsDefined(GetType(DataMemberAttribute), False)).
                    Select(Function(p) p.Name & "=" & Convert.ToString(p.GetValue(d), CultureInfo.InvariantCulture)))
            Case "ListRights"
                Return Listed(RightsOfProfile(admin, f.Int("LicenseProfileID")).Select(Function(r) Details(r)))
            Case "ListRightsAsString"
                Return Lines(RightsOfProfile(admin, f.Int("LicenseProfileID")).Select(Function(r) r.ID & "," & Details(r).RightsDescription))
            Case "AddRightToLicenseProfile"
                Dim r = RightOf(admin, f.Int("RightID"))
                r.Profiles.Add(CInt(ProfileOf(admin, f.Int("LicenseProfileID")).Details.LicenseProfileID))
                Return "OK"
            Case "RemoveRightsFromLicenseProfile"
                Dim id = CInt(ProfileOf(admin, f.Int("LicenseProfileID")).Details.LicenseProfileID)
                For Each r In rights.Where(Function(x) x.AdminID = admin.Number)
                    r.Profiles.Remove(id)
                Next
                Return "OK"
            Case "GetBlocklistOfRight"
                Dim r = RightOf(admin, f.Int("RightsID"))
                Return IsFlag(If(r.Values.ContainsKey("EnableBlacklist"), r.Values("EnableBlacklist"), Nothing)).ToString()
            Case "DeleteRight"
                rights.Remove(RightOf(admin, f.Int("RightsID")))
                Return "OK"

            Case "GetPackagerParams"
                Return PackagerParams(ProfileOf(admin, f.Int("ProfileID")))
            Case "GetPackagerEncryptedParams"
                Dim p = ProfileOf(admin, f.Int("ProfileID"))
                f.Out("ProfileEncryptedParam") = Encrypt(PackagerParams(p), admin.Key)
                f.Out("enc_Input") = Encrypt(f("Input"), admin.Key)
                f.Out("enc_Output") = Encrypt(f("Output"), admin.Key)
                Return "OK"
            Case "GetLicenseProfileIDByEncryptID"
                Dim text As String
                Try
                    text = Decrypt(f("EncryptedProfileID"), f("Pass"))
                Catch ex As Exception
                    Throw New Refusal("the encrypted ID does not decrypt with that pass")
                End Try
                Dim line = text.Split(ChrW(10)).FirstOrDefault(Function(l) l.StartsWith("LicenseProfileID="))
                If line Is Nothing Then Throw New Refusal("the encrypted ID does not decrypt with that pass")
                Return line.Substring("LicenseProfileID=".Length)

            Case "getLicenseRemoteToTableWithVersionWithMac", "getLicenseForHHMeet"
                Return RequestLicense(admin, f)

            Case "ListBindingForUserAndSeedID"
                Dim seed = ProfileOf(admin, f.Int("ProfileID")).Details.YourSeedID
                Return Lines(bindings.Where(Function(b) IsBindingOf(b, admin, f("UserLoginName")) AndAlso b.SeedID = seed).
                    Select(Function(b) b.InfoID & "," & b.ClientInfo & "," & b.Mac & "," & b.Time.ToString("s", CultureInfo.InvariantCulture)))
            Case "DeleteUserBind"
                Dim seed = ProfileOf(admin, f.Int("ProfileID")).Details.YourSeedID
                UserOf(admin, f("UserLoginName"))
                bindings.RemoveAll(Function(b) IsBindingOf(b, admin, f("UserLoginName")) AndAlso b.SeedID = seed)
                Return "OK"
            Case "DeleteUserAllBind"
                UserOf(admin, f("UserLoginName"))
                bindings.RemoveAll(Function(b) IsBindingOf(b, admin, f("UserLoginName")))
                Return "OK"
            Case "DeleteClientInfoByInfoID"
                If bindings.RemoveAll(Function(b) b.AdminID = admin.Number AndAlso CStr(b.InfoID) = f("InfoID")) = 0 Then
                    Throw New Refusal("no binding has the InfoID " & f("InfoID"))
                End If
                Return "OK"

            Case "GetReportDetails"
                Return Report(admin)
            Case "ListReports"
                Dim group = f.Int("GroupID")
                Dim first = ParseDate(f("BeginDate"), Date.MinValue)
                Dim past = ParseDate(f("EndDate"), Date.MaxValue.AddDays(-1)).AddDays(1)
                Dim found = requests.Where(Function(q) q.AdminID = admin.Number AndAlso
                    (group = 0 OrElse q.GroupID = CStr(group)) AndAlso q.Time >= first AndAlso q.Time < past)
                Return Listed(Page(found, f).Select(Function(q) String.Join(",", q.Time.ToString("s", CultureInfo.InvariantCulture),
                    q.UserLoginName, q.ProfileID, q.RightsID, q.GroupID, q.IP, q.Platform, q.ClientInfo, q.Mac)))
        End Select
        Throw New Refusal("the stand-in does not carry out " & operation)
    End Function

    Private Function AdminUsers(admin As Admin) As IEnumerable(Of User)
        Return users.Where(Function(u) u.Details.AdminID = admin.Number)
    End Function

    Private Function FindUser(admin As Admin, name As String) As User
        Return AdminUsers(admin).FirstOrDefault(Function(u) u.Details.UserName = name)
    End Function

    Private Function UserOf(admin As Admin, name As String) As User
        Return Required(FindUser(admin, name), "no such user " & name)
    End Function

    Private Function FindGroup(admin As Admin, id As Integer) As GroupDetails
        Return groups.FirstOrDefault(Function(g) g.AdminID = admin.Number AndAlso g.GroupID = id)
    End Function

    Private Function GroupOf(admin As Admin, id As Integer) As GroupDetails
        Return Required(FindGroup(admin, id), "no such user group " & id)
    End Function

    Private Function FindProfile(admin As Admin, id As Integer) As Profile
        Return profiles.FirstOrDefault(Function(p) p.AdminID = admin.Number AndAlso p.Details.LicenseProfileID = CStr(id))
    End Function

    Private Function ProfileOf(admin As Admin, id As Integer) As Profile
        Return Required(FindProfile(admin, id), "no such licence profile " & id)
    End Function

    Private Function ProfilesOfGroup(admin As Admin, groupID As Integer) As IEnumerable(Of Profile)
        Return profiles.Where(Function(p) p.AdminID = admin.Number AndAlso (groupID = 0 OrElse p.Groups.Contains(groupID)))
    End Function

    Private Function FindRight(admin As Admin, id As Integer) As Right
        Return rights.FirstOrDefault(Function(r) r.AdminID = admin.Number AndAlso r.ID = id)
    End Function

    Private Function RightOf(admin As Admin, id As Integer) As Right
        Return Required(FindRight(admin, id), "no such right " & id)
    End Function

    ' The record found, or the refusal that says it is missing.
    Private Shared Function Required(Of T As Class)(found As T, missing As String) As T
        If found Is Nothing Then Throw New Refusal(missing)
        Return found
    End Function

    Private Function RightsOfProfile(admin As Admin, profileID As Integer) As IEnumerable(Of Right)
        Return rights.Where(Function(r) r.AdminID = admin.Number AndAlso r.Profiles.Contains(profileID))
    End Function

    Private Shared Function IsBindingOf(b As Binding, admin As Admin, userName As String) As Boolean
        Return b.AdminID = admin.Number AndAlso b.UserLoginName = userName
    End Function

    Private Shared Function IsFlag(text As String) As Boolean
        Return String.Equals(text, "True", StringComparison.OrdinalIgnoreCase) OrElse text = "1"
    End Function

    Private Shared Function IsRevoked(user As User, profile As Profile) As Boolean
        Return user.Revoked OrElse user.RevokeSeedIDs.Split(","c).Select(Function(s) s.Trim()).Contains(profile.Details.YourSeedID)
    End Function

    Private Shared Function LoginAnswer(user As User) As String
        If user.Details.IsLockedOut Then Throw New Refusal("the user is locked out")
        If Not user.Details.IsApproved Then Throw New Refusal("the user is not approved")
        Return "OK"
    End Function

    Private Shared Sub SetUser(d As UserDetails, f As Fields)
        d.GroupID = f.Int("GroupID")
        d.Password = f("UserPassword")
        d.Email = f("UserEmail")
        d.FullName = f("UserFullName")
        d.Title = f("Title")
        d.Company = f("Company")
        d.Address = f("Address")
        d.City = f("City")
        d.Province = f("Province")
        d.Zip = f("ZipCode")
        d.Phone = f("Phone")
        d.CompanyURL = f("CompanyURL")
        d.SQuestion = f("SecurityQuestion")
        d.SAnswer = f("SecurityAnswer")
        d.IP = f("IP")
        d.BindNum = f.Int("BindNumber")
        d.IsApproved = IsFlag(f("IsApproved"))
        d.IsLockedOut = IsFlag(f("IsLockedOut"))
        d.UpdateDate = Date.Now
    End Sub

    Private Shared Sub SetGroup(g As GroupDetails, f As Fields)
        g.GroupName = f("GroupName")
        g.IP1 = f("IP1")
        g.IP2 = f("IP2")
        g.RequireLogin = IsFlag(f("RequireLogin"))
        g.CustomerID = f.Int("CustomerID")
        g.BindNum = f.Int("BindNum")
    End Sub

    Private Shared Sub StoreRight(r As Right, f As Fields)
        For Each name In f.Names.Except({"AdminEmail", "WebServiceAuthStr", "RightsID"})
            r.Values(name) = f(name)
        Next
    End Sub

    ' RightsDetails from the values stored for a right, each converted to its member's type.
    Private Shared Function Details(r As Right) As RightsDetails
        Dim d As New RightsDetails With {.RightsID = r.ID}
        For Each value In r.Values.Where(Function(v) v.Value IsNot Nothing)
            Dim member = GetType(RightsDetails).GetProperty(If(RightsNames.ContainsKey(value.Key), RightsNames(value.Key), value.Key))
            If member Is Nothing Then Continue For
            Dim number As Decimal
            If member.PropertyType Is GetType(Boolean) Then
                member.SetValue(d, IsFlag(value.Value))
            ElseIf member.PropertyType Is GetType(Date) Then
                member.SetValue(d, ParseDate(value.Value, Date.MinValue))
            ElseIf member.PropertyType Is GetType(String) Then
                member.SetValue(d, value.Value)
            ElseIf Decimal.TryParse(value.Value, NumberStyles.Number, CultureInfo.InvariantCulture, number) Then
                member.SetValue(d, Convert.ChangeType(number, member.PropertyType))
            End If
        Next
        Return d
    End Function

    Private Shared Function ParseDate(text As String, otherwise As Date) As Date
        Dim value As Date
        Return If(Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, value), value, otherwise)
    End Function

    Private Shared Function Lines(items As IEnumerable(Of String)) As String
        Return String.Join(vbLf, items)
    End Function

    Private Shared Function Listed(Of T)(items As IEnumerable(Of T)) As ArrayOfAnyType
        Dim list As New ArrayOfAnyType()
        list.AddRange(items.Cast(Of Object)())
        Return list
    End Function

    ' Sorted by SortField (a member of T), "ASC" or "DESC", then cut to page PageNo (from 1).
    Private Shared Function Page(Of T)(items As IEnumerable(Of T), f As Fields) As List(Of T)
        Dim list = items.ToList()
        Dim key = If(String.IsNullOrEmpty(f("SortField")), Nothing,
                     GetType(T).GetProperty(f("SortField"), BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase))
        If key IsNot Nothing Then list = list.OrderBy(Function(item) key.GetValue(item)).ToList()
        If String.Equals(f("SortOrder"), "DESC", StringComparison.OrdinalIgnoreCase) Then list.Reverse()
        Dim size = If(f.Int("PageSize") > 0, f.Int("PageSize"), Math.Max(1, list.Count))
        f.Out("TotalRows") = list.Count
        f.Out("TotalPages") = (list.Count + size - 1) \ size
        Return list.Skip((Math.Max(1, f.Int("PageNo")) - 1) * size).Take(size).ToList()
    End Function

    Private Shared Function PackagerParams(p As Profile) As String
        Return Lines({"LicenseProfileID=" & p.Details.LicenseProfileID, "KeyID=" & p.Details.KeyID, "YourSeedID=" & p.Details.YourSeedID})
    End Function

    ' AES under the SHA-256 of the key; the IV leads the Base64 text.
    Private Shared Function Cipher(key As String) As Aes
        Dim engine = Aes.Create()
        Using hash = SHA256.Create()
            engine.Key = hash.ComputeHash(Encoding.UTF8.GetBytes(If(key, "")))
        End Using
        Return engine
    End Function

    Private Shared Function Encrypt(text As String, key As String) As String
        Using engine = Cipher(key)
            Dim plain = Encoding.UTF8.GetBytes(If(text, ""))
            Dim sealed = engine.CreateEncryptor().TransformFinalBlock(plain, 0, plain.Length)
            Return Convert.ToBase64String(engine.IV.Concat(sealed).ToArray())
        End Using
    End Function

    Private Shared Function Decrypt(text As String, key As String) As String
        Using engine = Cipher(key)
            Dim data = Convert.FromBase64String(text)
            engine.IV = data.Take(16).ToArray()
            Return Encoding.UTF8.GetString(engine.CreateDecryptor().TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Function

    ' Records the request and refuses it; a known user and profile get the machine bound.
    Private Function RequestLicense(admin As Admin, f As Fields) As String
        requests.Add(New LicenseRequest With {.AdminID = admin.Number, .Time = Date.Now, .UserLoginName = f("UserLoginName"),
            .ProfileID = f("ProfileID"), .RightsID = f("RightsID"), .GroupID = f("GroupID"), .IP = f("IP"), .Platform = f("Platform"),
            .ClientInfo = f("ClientInfo"), .Mac = f("Mac")})
        Dim profile = FindProfile(admin, f.Int("ProfileID"))
        Dim user = FindUser(admin, f("UserLoginName"))
        Dim why As String
        If profile Is Nothing Then
            why = "ERROR: no such licence profile " & f("ProfileID")
        ElseIf user Is Nothing Then
            why = "ERROR: no such user " & f("UserLoginName")
        Else
            lastID += 1
            bindings.Add(New Binding With {.InfoID = lastID, .AdminID = admin.Number, .UserLoginName = user.Details.UserName,
                .SeedID = profile.Details.YourSeedID, .ClientInfo = f("ClientInfo"), .Mac = f("Mac"), .Time = Date.Now})
            why = If(IsRevoked(user, profile), "ERROR: the user is revoked", "ERROR: this stand-in issues no licences")
        End If
        f.Out("Message") = why
        Return why
    End Function

    Private Function Report(admin As Admin) As ReportDetails
        Dim mine As IEnumerable(Of LicenseRequest) = requests.Where(Function(q) q.AdminID = admin.Number).ToList()
        Dim today = Date.Today
        Dim month = New Date(today.Year, today.Month, 1)
        Return New ReportDetails With {
            .CountToday = mine.Count(Function(q) q.Time.Date = today),
            .CountYesterday = mine.Count(Function(q) q.Time.Date = today.AddDays(-1)),
            .CountThisMonth = mine.Count(Function(q) q.Time >= month),
            .CountLastMonth = mine.Count(Function(q) q.Time >= month.AddMonths(-1) AndAlso q.Time < month),
            .Balance = AdminUsers(admin).Sum(Function(u) u.Details.Money),
            .Date1 = If(mine.Any(), mine.First().Time, Date.MinValue),
            .Date2 = If(mine.Any(), mine.Last().Time, Date.MinValue)}
    End Function
End Class
