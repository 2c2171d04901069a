''' <summary>
''' Checks start-up routines against the shared MDI form and the TestDb helpers. The setup-file test
''' writes config.txt into the local application data folder and deletes it in a Finally block, so
''' the file is removed even when the assertion fails. The other three tests first call
''' UseNewDatabase, which points the connection setting at a fresh database, opens the form's
''' connections and logs in as admin. Later Insert, Scalar and Login calls all reach that database.
''' The tests then change CURRENTUSER or table rows and read back the form's fields.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ReadSetupFileGivesTheSiteAfterTheComma()
        Dim Folder As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        IO.Directory.CreateDirectory(Folder)
        ' The site name has spaces around it and a trailing line feed, so the expected value shows
        ' that ReadSetupFile trims the text after the comma.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "config.txt"), "Site, North Carolina " & vbLf)
        Try
            Assert.Equal("North Carolina", Global.EVRADEX.ReadSetupFile())
        Finally
            IO.File.Delete(IO.Path.Combine(Folder, "config.txt"))
        End Try
    End Sub

    <Fact>
    Public Sub LoginAcceptsAnActiveUserAndRefusesAWrongPasswordOrAnInactiveUser()
        UseNewDatabase()
        ' UseNewDatabase logs in as admin, so CURRENTUSER is cleared here to show that failed
        ' logins leave it unset.
        Main.CURRENTUSER = Nothing
        Insert("INSERT INTO [User] (Name, Username, Password, InActive) VALUES ('Gone', 'gone', 'pw', 1)")
        Assert.False(Main.Login("admin", "wrong"))
        Assert.False(Main.Login("gone", "pw"))
        Assert.Null(Main.CURRENTUSER)
        Assert.True(Main.Login("admin", "admin"))
        Assert.Equal("admin", Main.CURRENTUSER)
    End Sub

    <Fact>
    Public Sub LoadCompanySetupFillsTheCompanyFields()
        UseNewDatabase()
        Scalar("UPDATE CompanySetup SET Name = 'Test Cushions', City = 'Sherman', QBTaxCode = 'Non'")
        Global.EVRADEX.LoadCompanySetup()
        Assert.Equal("Test Cushions", Main.COMPANYNAME1)
        Assert.Equal("Sherman", Main.COMPANYCITY)
        Assert.Equal("Non", Main.QBTAXCODE)
    End Sub

    <Fact>
    Public Sub ValidatePermissionGrantsAdminsAndHoldersOnly()
        UseNewDatabase()
        ' The clerk gets a non-Admin type so that any granted permission can only come from its
        ' UserPermissions row.
        Dim UserType As Int64 = CLng(Scalar("SELECT ID FROM UserType WHERE Name <> 'Admin'"))
        ' Insert appends SELECT SCOPE_IDENTITY(), so Clerk holds the new user's ID.
        Dim Clerk As Int64 = Insert("INSERT INTO [User] (Name, Username, Password, Type, InActive) VALUES ('Clerk', 'clerk', 'pw', @p0, 0)", UserType)
        Dim Permission As Int64 = Insert("INSERT INTO Permission (Name) VALUES ('Test Permission')")
        Insert("INSERT INTO UserPermissions (UserID, PermissionID) VALUES (@p0, @p1)", Clerk, Permission)

        Main.CURRENTUSER = "admin"
        Assert.True(Global.EVRADEX.ValidatePermission("Anything"))
        Main.CURRENTUSER = "clerk"
        Assert.True(Global.EVRADEX.ValidatePermission("Test Permission"))
        Assert.False(Global.EVRADEX.ValidatePermission("Other Permission"))
    End Sub
End Class
