Public Class MDI
    Public DBConn As SqlClient.SqlConnection
    Public DBConn2 As SqlClient.SqlConnection
    Public CURRENTUSER As String
    Public COPYDB As String
    Public PDFLOCATION As String
    Public COMPANYNAME1 As String
    Public COMPANYADDRESS1 As String
    Public COMPANYADDRESS2 As String
    Public COMPANYCITY As String
    Public COMPANYSTATE As String
    Public COMPANYZIP As String
    Public COMPANYPHONE As String
    Public COMPANYFAX As String
    Public COMPANYEMAIL As String
    Public COMPANYWEBSITE As String
    Public COMPANYFID As String
    Public COMPANYRECEIPTMESSAGE As String
    Public QBITEMNAME As String
    Public QBTAXCODE As String
    Public ORDERSTATUSDEFAULT As String = "Open"
    Public ORDERSTATUSCOMPLETE As String = "Closed"

    Private Sub MDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        COPYDB = ReadSetupFile()
        If COPYDB = "" Then
            Close()
            Exit Sub
        End If
        OpenConnections()
        If Not Login(InputBox("User Name:", "EVRADEX Login"), InputBox("Password:", "EVRADEX Login")) Then
            MessageBox.Show("Invalid user name or password.", "Login Refused", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Close()
            Exit Sub
        End If
        LoadCompanySetup()
        Text = "EVRADEX - " & COMPANYNAME1 & " (" & COPYDB & ")"
        PDFLOCATION = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "EVRADEX", "PDF") & IO.Path.DirectorySeparatorChar
        CreatePDFDirectory()
    End Sub

    Public Sub OpenConnections()
        DBConn = New SqlClient.SqlConnection(My.MySettings.Default.LJConnectionString)
        DBConn2 = New SqlClient.SqlConnection(My.MySettings.Default.LJConnectionString)
    End Sub

    ''' <summary>
    ''' Accepts an active [User] whose user name and password match, and makes it CURRENTUSER.
    ''' </summary>
    Public Function Login(UserName As String, Password As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand("SELECT COUNT(ID) FROM [User] WHERE UserName = @UserName AND Password = @Password AND ISNULL(InActive,0) = 0", DBConn)
        cmd.Parameters.Add(New SqlClient.SqlParameter("@UserName", SqlDbType.VarChar)).Value = UserName
        cmd.Parameters.Add(New SqlClient.SqlParameter("@Password", SqlDbType.VarChar)).Value = Password
        Try
            DBConn.Open()
            If CInt(cmd.ExecuteScalar()) <> 1 Then Return False
            CURRENTUSER = UserName
            Return True
        Finally
            DBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' The ID of the row of Table whose Name is Name, or 0 when there is none.
    ''' </summary>
    Private Function FindID(Table As String, Name As String) As Int64
        Dim cmd As New SqlClient.SqlCommand("SELECT ID FROM " & Table & " WHERE Name = @Name", DBConn)
        cmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = Name
        Try
            DBConn.Open()
            Return CLng(If(cmd.ExecuteScalar(), 0))
        Finally
            DBConn.Close()
        End Try
    End Function

    Private Function AskStyleID() As Int64
        Dim StyleID As Int64 = FindID("Style", InputBox("Style name:", "Style"))
        If StyleID = 0 Then MessageBox.Show("No style has that name.", "Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return StyleID
    End Function

    Private Function AskPercent() As Double
        Return GetValue(InputBox("Percent change as a fraction (0.05 raises prices 5%):", "Price Change"))
    End Function

    Private Sub ShowChild(Child As Form)
        Child.MdiParent = Me
        Child.Show()
        Child.Activate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub CoilInventoryAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoilInventoryAdjustToolStripMenuItem.Click
        ShowChild(CoilInventoryAdjust)
    End Sub

    Private Sub ChangeCustomerStylePricesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeCustomerStylePricesToolStripMenuItem.Click
        Dim CustomerID As Int64 = FindID("Customer", InputBox("Customer name:", "Change Customer Style Prices"))
        If CustomerID = 0 Then
            MessageBox.Show("No customer has that name.", "Customer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ChangeCustomerStylePrice(CustomerID, AskPercent())
    End Sub

    Private Sub ChangePartNumberPricesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePartNumberPricesToolStripMenuItem.Click
        ChangeStyleItemPrice(InputBox("Customer part number:", "Change Part Number Prices"), AskPercent())
    End Sub

    Private Sub UpdateStyleCostsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateStyleCostsToolStripMenuItem.Click
        UpdateStyleCosts()
    End Sub

    Private Sub CopyStyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyStyleToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID = 0 Then Exit Sub
        Dim NewName As String = InputBox("New style name:", "Copy Style")
        Dim Site As String = InputBox("Site (Sherman, Florida, North Carolina, Cleveland, AW):", "Copy Style", COPYDB)
        If CheckStyleName(NewName, "", Site) Then
            MessageBox.Show("Style copied to " & Site & " with ID " & CopyAStyle(StyleID, NewName, Site) & ".", "Copy Style")
        Else
            MessageBox.Show("The style name " & NewName & " is already used at " & Site & ".", "Copy Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub DeleteStyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteStyleToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID = 0 Then Exit Sub
        Dim PriorOrders As Int64 = DeleteStyle(StyleID)
        If PriorOrders > 0 Then
            MessageBox.Show(PriorOrders & " orders use this style. Nothing was deleted.", "Delete Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox.Show("Style deleted.", "Delete Style")
        End If
    End Sub

    Private Sub BackupStyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupStyleToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID <> 0 Then BackupStyle(StyleID)
    End Sub

    Private Sub LastStyleEnteredToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LastStyleEnteredToolStripMenuItem.Click
        MessageBox.Show("Last style entered: " & GetLastStyleEntered(), "Last Style Entered")
    End Sub
End Class
