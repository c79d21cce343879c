' A short example of the library, run against the licence web service stand-in (see README.md).
Module Program
    ''' <summary>
    ''' Main walks through the service from start to end: it creates an admin, a group and two
    ''' users, lists the group, requests a licence, then runs two local demonstrations that do not
    ''' use the service.
    ''' </summary>
    Sub Main()
        ' The admin's key is kept encrypted for the current user, and decrypted for each call.
        Dim storedKey = SecurityHelper.Encrypt("example-key")
        Dim email = "admin@example.com"

        Dim client As New DRMX_CN.CalvefenLicenseServiceSoapClient()
        ' AddNewAdmin takes its arguments by position. The empty strings and zeros fill parameters
        ' this example leaves unused, so their count and order must match the client's signature
        ' exactly.
        Console.WriteLine("Admin: " & client.AddNewAdmin(SecurityHelper.Decrypt(storedKey), "Example Admin", email, "", "secret", "Example Ltd",
            "", "", "", "", "", "", "", Date.Now, 0, "", "", "", "", 0, "", "", 0, "", 0D, 0D, 0D, 0))
        ' The returned group value is reused three times: passed as it is to AddNewUser and to the
        ' licence request, and converted with CInt for ListUsers, where text that is not numeric
        ' makes CInt throw.
        Dim group = client.AddUserGroup(email, SecurityHelper.Decrypt(storedKey), "Readers", 0, 0, False, 0, 0)
        For Each name In {"bob", "alice"}
            client.AddNewUser(email, SecurityHelper.Decrypt(storedKey), group, name, "pw", name & "@example.com", name,
                "", "", "", "", "", "", "", "", "", "", "", "0", "1", "True", "False")
        Next
        Dim pages, rows As Integer
        ' Asks for page 1, at most 10 users, sorted by UserName ascending. The value printed from
        ' rows is whatever that variable holds after the call returns.
        Dim users = client.ListUsers(email, SecurityHelper.Decrypt(storedKey), CInt(group), 1, 10, "UserName", "ASC", pages, rows)
        Console.WriteLine("Users of group " & group & " (" & rows & "):")
        ' The result arrives typed as Object. The cast to ArrayOfAnyType throws if the reply holds
        ' another type, and each item is then treated as UserDetails.
        For Each user As DRMX_CN.UserDetails In CType(users, DRMX_CN.ArrayOfAnyType)
            Console.WriteLine("  " & user.UserName & " <" & user.Email & ">")
        Next

        Dim profile = client.AddLicenseProfile(email, SecurityHelper.Decrypt(storedKey), "Handbook", "book-1", "0")
        Dim message As String = Nothing
        ' message starts as Nothing and is only printed after the call, so the output shows
        ' whatever the call left in it.
        Dim answer = client.getLicenseRemoteToTableWithVersionWithMac(email, SecurityHelper.Decrypt(storedKey), profile, "pc-1", "1",
            "alice", "Alice", group, message, "127.0.0.1", "Windows", "pdf", "5", "00-11-22-33-44-55")
        Console.WriteLine("Licence request: " & answer)
        Console.WriteLine("Message: " & message)

        Dim files = {"file10", "file2", "File1"}
        Array.Sort(files, Function(a, b) NativeMethods.StrCmpLogicalW(a, b))
        Console.WriteLine("Sorted: " & String.Join(", ", files))

        ' UseShellExecute False starts /bin/sleep directly, with no shell involved. That path
        ' exists only on Unix-like systems.
        Dim child = Process.Start(New ProcessStartInfo("/bin/sleep", "0.2") With {.UseShellExecute = False})
        ' Wait blocks until the task ends. Process.ExitCode throws while the process is still
        ' running, so this wait has to come before the next line reads it.
        ProcessExtensions.WaitForExitAsync(child).Wait()
        Console.WriteLine("Child process exited with code " & child.ExitCode)
    End Sub
End Module
