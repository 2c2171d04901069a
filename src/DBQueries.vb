''' <summary>
''' Shared database, file and setup helpers for a desktop order and style system. Nearly every
''' routine opens the shared MDI.DBConn connection, runs parameterised SQL Server commands and
''' closes the connection in a Finally block. Database errors are caught inside each routine and
''' shown in a message box, so callers never get an exception; a function that fails this way
''' returns its type's default (False, 0 or Nothing). Coil-cushion stock stays in step with orders
''' because CoilCushionsAddOrder writes a per-order log, which CoilCushionsDeleteOrder later replays
''' in reverse. Price-change routines close the shared connection before calling UpdateStyleCosts,
''' which opens it again, and TransferInvoiceToQB flags an order only after CreateInvoiceInQB
''' reports success.
''' </summary>
Module DBQueries
    ''' <summary>
    ''' Turns free text into a number without throwing: an empty or non-numeric string gives 0, so
    ''' "3.5" gives 3.5 and "abc" gives 0. IsNumeric and CType both follow the current culture, so
    ''' decimal and group separators are read the same way by both calls.
    ''' </summary>
    Public Function GetValue(s As String) As Double
        Dim val As Double = 0
        If s <> "" Then
            If IsNumeric(s) Then
                val = CType(s, Double)
            End If
        End If
        Return val
    End Function
    ''' <summary>
    ''' Undoes the stock effect of CoilCushionsAddOrder for one order. Each quantity logged for the
    ''' order is added back to CoilInventory, and then the log rows are deleted so a second call
    ''' finds nothing to return.
    ''' </summary>
    Public Sub CoilCushionsDeleteOrder(OrderID As Int64)
        ' Two commands on two connections are needed because the reader keeps DBConn busy while
        ' the updates run. Without multiple active result sets, SqlClient allows only one open
        ' reader per connection.
        Dim GetCmd As New SqlClient.SqlCommand, UpdateCmd As New SqlClient.SqlCommand
        Try
            GetCmd.Connection = MDI.DBConn
            UpdateCmd.Connection = MDI.DBConn2
            MDI.DBConn.Open()
            MDI.DBConn2.Open()
            GetCmd.CommandText = "SELECT * FROM CoilInventoryOrderLog WHERE OrderID=@OrderID"
            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@OrderID", SqlDbType.BigInt)).Value = OrderID
            Dim rdr As SqlClient.SqlDataReader = GetCmd.ExecuteReader()
            ' Each log row puts its own Qty back on the coil row with the same name. If the order
            ' logged 8 of a coil, that coil's Qty rises by 8.
            While rdr.Read() = True
                ' UpdateCmd is reused for every log row, so the previous row's @Name is cleared
                ' before the new one is added.
                UpdateCmd.Parameters.Clear()
                UpdateCmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = rdr("CoilName")
                UpdateCmd.CommandText = "UPDATE CoilInventory SET Qty=Qty + " & rdr("Qty") & " WHERE Name=@Name"
                UpdateCmd.ExecuteNonQuery()
            End While
            ' The reader must be closed before GetCmd can run another statement on DBConn. The
            ' delete reuses the @OrderID parameter already attached to GetCmd.
            rdr.Close()
            GetCmd.CommandText = "DELETE FROM CoilInventoryOrderLog WHERE OrderID=@OrderID"
            GetCmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
            MDI.DBConn2.Close()
        End Try
    End Sub
    Public Sub ZeroOrder(OrderID As Int64)
        Dim GetCmd As New SqlClient.SqlCommand
        Try
            GetCmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@OrderID", SqlDbType.BigInt)).Value = OrderID
            GetCmd.CommandText = "UPDATE OrdersItems SET PriceEach=0,PriceExt=0 WHERE OrderID=@OrderID"
            GetCmd.ExecuteNonQuery()
            GetCmd.CommandText = "UPDATE Orders SET Subtotal=0,freight=0,misc=0,total=0,upcharge=0 WHERE ID=@OrderID"
            GetCmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Takes coil-cushion stock out of inventory for one order and records what was taken, so
    ''' CoilCushionsDeleteOrder can return it later. Only order lines whose style item has
    ''' CoilCushion = 1 are read, so lines with no matching style item are dropped by the WHERE even
    ''' though the join is a LEFT JOIN.
    ''' </summary>
    Public Sub CoilCushionsAddOrder(OrderID As Int64)
        Dim GetCmd As New SqlClient.SqlCommand, UpdateCmd As New SqlClient.SqlCommand
        Try
            GetCmd.Connection = MDI.DBConn
            UpdateCmd.Connection = MDI.DBConn2
            MDI.DBConn.Open()
            MDI.DBConn2.Open()
            GetCmd.CommandText = "SELECT StyleItems.Name,OrdersItems.Quantity,OrdersItems.QtyPerSet FROM OrdersItems LEFT JOIN StyleItems ON OrdersItems.ItemID=StyleItems.ID WHERE StyleItems.CoilCushion=1 AND OrdersItems.OrderID=@OrderID"
            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@OrderID", SqlDbType.BigInt)).Value = OrderID
            Dim rdr As SqlClient.SqlDataReader = GetCmd.ExecuteReader()
            ' The amount used per line is Quantity × QtyPerSet. For example, 4 sets at 2 per set
            ' takes 8 from the coil row with that name.
            While rdr.Read() = True
                Dim exists As Boolean

                UpdateCmd.Parameters.Clear()
                UpdateCmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = rdr("Name")
                ' This existence check decides between updating the stock row and creating one.
                ' COUNT never returns NULL, so the scalar is always a number.
                UpdateCmd.CommandText = "SELECT ISNULL(COUNT(ID),0) FROM CoilInventory WHERE Name=@Name"
                exists = (CLng(UpdateCmd.ExecuteScalar()) > 0)
                If exists = True Then
                    UpdateCmd.CommandText = "UPDATE CoilInventory SET Qty=Qty - " & CType(CDbl(rdr("Quantity")) * CDbl(rdr("QtyPerSet")), String) & " WHERE Name=@Name"
                Else
                    ' dont exist so add
                    UpdateCmd.CommandText = "INSERT INTO CoilInventory (Name,Qty) VALUES(@Name," & CType((CDbl(rdr("Quantity")) * CDbl(rdr("QtyPerSet"))) * -1, String) & ")"
                End If
                UpdateCmd.ExecuteNonQuery()

                ' Each line gets its own log row with the positive amount taken. An order with two
                ' coil lines of the same name therefore leaves two log rows, and both are added
                ' back on delete.
                UpdateCmd.CommandText = "INSERT INTO CoilInventoryOrderLog (OrderID,CoilName,Qty) VALUES (" & CType(OrderID, String) & ",@Name," & CType(CDbl(rdr("Quantity")) * CDbl(rdr("QtyPerSet")), String) & ")"
                UpdateCmd.ExecuteNonQuery()
            End While
            rdr.Close()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
            MDI.DBConn2.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Copies a style and each of its items into StyleLog as one flat row per item, with the lookup
    ''' IDs for fibre, polyfoam, department and shipping report replaced by their names. Each row is
    ''' stamped with the current time and MDI.CURRENTUSER.
    ''' </summary>
    Public Sub BackupStyle(StyleID As Int64)
        Dim cmd As New SqlClient.SqlCommand
        Try
            Dim SQL As String

            SQL = "INSERT INTO StyleLog  (StyleID,StyleName,StyleDescription,StyleCustomerPartNumber, StyleCost,StylePRice,OrderPrintStyle,StyleNonInventory,"
            SQL = SQL + " StyleEnteredBy,StyleEnteredDate,InActive,SIID,SIItem,[Name],Qty,Description1,Description2,Description3,"
            SQL = SQL + " CutSTyle,CUstomerPartNumber,Price,Fiber1Name,Fiber1BF,Fiber1Cost,Fiber2Name,FIber2BF,Fiber2Cost,PolyName,"
            SQL = SQL + " PolyFoamBF,POlyfoamCost,TotalCost,PrintBundleLabel,QtyPerBundle,DeptName,Glue,"
            SQL = SQL + " ShipReportName,NonInventory,EditedDate,EditedBy)"
            SQL = SQL + " (SELECT S.ID AS StyleID,S.Name AS StyleName,S.Description AS StyleDescription,S.CustomerPartNumber AS StyleCustoemrPartNumber, "
            SQL = SQL + " S.Cost AS StyleCost,S.Price AS StylePRice,S.OrderPrintStyle,S.NonInventory AS StyleNonInventory,"
            SQL = SQL + " S.EnteredBy AS StyleEnteredBy,S.EnteredDate AS StyleEnteredDate,S.InActive,"
            SQL = SQL + " SI.ID AS SIID,SI.StyleItem AS SIItem,SI.Name,SI.Qty,SI.Description1,SI.Description2,SI.Description3,SI.CutSTyle,SI.CUstomerPartNumber,"
            SQL = SQL + " SI.Price,F1.Name AS Fiber1Name,SI.Fiber1BF,SI.Fiber1Cost,F2.Name AS Fiber2Name,SI.FIber2BF,SI.Fiber2Cost,Poly.Name AS PolyName,"
            SQL = SQL + " SI.PolyFoamBF,SI.POlyfoamCost,SI.TotalCost,SI.PrintBundleLabel,SI.QtyPerBundle,Dept.Name AS DeptName,SI.Glue,"
            SQL = SQL + " ShippingReport.Name AS ShipReportName,SI.NonInventory,@Now,@User "
            ' Because StyleItems is LEFT JOINed, a style with no items still writes one log row,
            ' with all item columns NULL.
            SQL = SQL + " FROM Style S LEFT JOIN StyleItems SI ON S.ID = SI.StyleID"
            SQL = SQL + " LEFT JOIN Fiber F1 ON SI.Fiber1ID = F1.ID"
            SQL = SQL + " LEFT JOIN Fiber F2 ON SI.FIber2ID = F2.ID"
            SQL = SQL + " LEFT JOIN Polyfoam Poly ON SI.POlyFoamID = Poly.ID"
            SQL = SQL + " LEFT JOIN Department Dept ON SI.DepartmentID = Dept.ID"
            SQL = SQL + " LEFT JOIN ShippingReport ON SI.ShippingReportID = ShippingReport.ID"
            ' The SELECT column order must match the INSERT column list position by position. The
            ' AS aliases do not map columns; only the order does.
            SQL = SQL + " WHERE(S.ID = @StyleID))"

            cmd.CommandText = SQL

            cmd.Parameters.Add(New SqlClient.SqlParameter("@Now", SqlDbType.DateTime)).Value = Now()
            cmd.Parameters.Add(New SqlClient.SqlParameter("@User", SqlDbType.VarChar)).Value = MDI.CURRENTUSER
            cmd.Parameters.Add(New SqlClient.SqlParameter("@StyleID", SqlDbType.BigInt)).Value = StyleID

            cmd.Connection = MDI.DBConn

            MDI.DBConn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    Public Sub SwapOrderRow(Row1 As Int16, Row2 As Int16, OrderID As Int64)
        Dim GetCmd As New SqlClient.SqlCommand
        Try
            GetCmd.CommandText = "UPDATE OrdersItems SET ItemNumber = 99999 WHERE OrderID = @OrderID AND ItemNumber = @Row1"
            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@OrderID", SqlDbType.BigInt)).Value = OrderID
            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@Row1", SqlDbType.BigInt)).Value = Row1
            ' All three parameters are added once and shared by the three statements. SQL Server
            ' ignores a parameter that a given statement does not reference.
            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@Row2", SqlDbType.BigInt)).Value = Row2
            GetCmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            GetCmd.ExecuteNonQuery()

            GetCmd.CommandText = "UPDATE OrdersItems SET ItemNumber = @Row1 WHERE OrderID = @OrderID AND ItemNumber = @Row2"
            GetCmd.ExecuteNonQuery()

            ' This step moves every line in the order that holds 99999, so the swap assumes no
            ' line already used that number before the call.
            GetCmd.CommandText = "UPDATE OrdersItems SET ItemNumber = @Row2 WHERE OrderID = @OrderID AND ItemNumber = 99999"
            GetCmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when StyleName is free in the Style table of the site database chosen by NewDB.
    ''' A non-empty ID leaves out that record, so a style being edited does not clash with itself.
    ''' On a database error the message is shown and the function returns False.
    ''' </summary>
    Public Function CheckStyleName(StyleName As String, ID As String, NewDB As String) As Boolean
        Dim GetCmd As New SqlClient.SqlCommand
        Try
            Dim Count As Int16
            Dim TableName As String
            ' The site label chooses a fully qualified table in another database on the same
            ' server. The label has to match one of these strings exactly, including case and
            ' spaces.
            If NewDB = "Sherman" Then
                TableName = "[AlnoMex].dbo.Style"
            ElseIf NewDB = "Florida" Then
                TableName = "[AlnoMexFlorida].dbo.Style"
            ElseIf NewDB = "North Carolina" Then
                TableName = "[AlnoMexNorthCarolina].dbo.Style"
            ElseIf NewDB = "Cleveland" Then
                TableName = "[AlnoMexCleveland].dbo.Style"
            ElseIf NewDB = "AW" Then
                TableName = "[AlnoMexAW].dbo.Style"
            End If
            ' ID is passed as a string and converted to Int64 only when it is present, so an empty
            ' ID means a new style with nothing to exclude.
            If ID <> "" Then
                GetCmd.CommandText = "SELECT COUNT(ID) FROM " + TableName + " WHERE Name = @Name AND ID <> @ID"
                GetCmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = CType(ID, Int64)
            Else
                GetCmd.CommandText = "SELECT COUNT(ID) FROM " + TableName + " WHERE Name = @Name"
            End If

            GetCmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = StyleName
            GetCmd.Connection = MDI.DBConn

            MDI.DBConn.Open()
            Count = CShort(GetCmd.ExecuteScalar())
            If Count = 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns the name of the most recently entered active style, ordered by EnteredDate. If the
    ''' query fails, the function returns Nothing.
    ''' </summary>
    Public Function GetLastStyleEntered() As String
        Dim GetCmd As New SqlClient.SqlCommand
        Try
            GetCmd.CommandText = "SELECT TOP 1 Name FROM Style WHERE InActive = 0 ORDER BY EnteredDate DESC"
            GetCmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Return CStr(GetCmd.ExecuteScalar())
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns the folder of the running assembly with a trailing backslash. The loop keeps the
    ''' position of the last backslash, so for "C:\App\bin\prog.exe" it stops at position 11 and
    ''' returns "C:\App\bin\".
    ''' </summary>
    Public Function GetAppPath() As String
        Dim pos As Integer = 0
        Dim lastPosition As Integer
        Dim filePath As String = System.Reflection.Assembly.GetExecutingAssembly().Location

        Do While (True)
            ' InStr is 1-based and returns 0 when no further backslash exists, which ends the
            ' loop. Starting each search at pos + 1 moves past the backslash just found.
            pos = InStr(pos + 1, filePath, "\", CompareMethod.Text)

            If pos = 0 Then
                Exit Do
            Else
                lastPosition = pos
            End If
        Loop

        ' When the path has no backslash at all, lastPosition stays 0 and Mid returns an empty
        ' string, so this branch returns a single "\".
        If Right(Mid(filePath, 1, lastPosition), 1) <> "\" Then
            GetAppPath = Mid(filePath, 1, lastPosition) + "\"
        Else
            GetAppPath = Mid(filePath, 1, lastPosition)
        End If
    End Function
    ''' <summary>
    ''' Makes sure the folder in MDI.PDFLOCATION exists. Directory.CreateDirectory also creates any
    ''' missing parent folders and does nothing if the folder already exists. Failures are shown to
    ''' the user rather than rethrown.
    ''' </summary>
    Public Sub CreatePDFDirectory()
        Try
            ' Determine whether the directory exists.
            If System.IO.Directory.Exists(MDI.PDFLOCATION) Then
                Console.WriteLine(MDI.PDFLOCATION & " already exists")
            Else
                ' Try to create the directory.
                System.IO.Directory.CreateDirectory(MDI.PDFLOCATION)
            End If

            Console.WriteLine("Directories created")
        Catch e As Exception
            Console.WriteLine("Error creating directory")
            Console.WriteLine("Error: {0}", e.Message)
            MsgBox("Error: " & e.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes a file if it exists, so a missing file is not an error. Errors such as a locked file
    ''' or a denied path are written to the console and shown in a message box, not passed to the
    ''' caller.
    ''' </summary>
    Public Sub DeleteFile(FileName As String)
        Try
            If System.IO.File.Exists(FileName) Then
                System.IO.File.Delete(FileName)
            End If
        Catch e As Exception
            Console.WriteLine("Error creating directory")
            Console.WriteLine("Error: {0}", e.Message)
            MsgBox("Error: " & e.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Grants a permission when the current user is an Admin or has a row linking them to the named
    ''' permission. The result is the Or of those two checks. On a database error it returns False,
    ''' which denies access.
    ''' </summary>
    Function ValidatePermission(PermissionName As String) As Boolean
        Dim IsAdmin As Boolean
        Dim HasPermission As Boolean

        Dim cmd As New SqlClient.SqlCommand
        Try
            Dim Count As Integer
            ' The user counts as admin only when exactly one matching user row is found, so a
            ' count of 0 or of 2 both give False.
            cmd.CommandText = "SELECT COUNT([User].[ID]) FROM [User] LEFT JOIN [UserType] ON [User].[Type] = [UserType].[ID] WHERE [User].[UserName] = @UserName AND [UserType].[Name] = 'Admin'"
            cmd.Parameters.Add(New SqlClient.SqlParameter("@UserName", SqlDbType.VarChar)).Value = MDI.CURRENTUSER
            cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Count = CInt(cmd.ExecuteScalar())

            If Count = 1 Then
                IsAdmin = True
            Else
                IsAdmin = False
            End If
            ' The same command is reused, so the @UserName parameter from the admin query still
            ' applies. Only @PermissionName is added.
            cmd.CommandText = "SELECT COUNT([User].[ID]) FROM (([User] LEFT JOIN [UserPermissions] ON [User].[ID] = [UserPermissions].[UserID]) LEFT JOIN " &
            "[Permission] ON [UserPermissions].[PermissionID] = [Permission].[ID]) WHERE [User].[UserName] = @UserName AND [Permission].[Name] = @PermissionName"
            cmd.Parameters.Add(New SqlClient.SqlParameter("@PermissionName", SqlDbType.VarChar)).Value = PermissionName
            Count = CInt(cmd.ExecuteScalar())
            ' This also needs exactly one matching row. The filter on Permission.Name drops the
            ' NULL rows that the LEFT JOINs would give a user with no permissions.
            If Count = 1 Then
                HasPermission = True
            Else
                HasPermission = False
            End If

            Return IsAdmin Or HasPermission
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally
            MDI.DBConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Reads the first line of config.txt in the user's local application data folder and returns
    ''' the text after its first comma, trimmed. For "Server, DBHOST" it returns "DBHOST". A line
    ''' with no comma is returned whole, because InStr gives 0 and Right then keeps the full length.
    ''' </summary>
    Function ReadSetupFile() As String
        Dim strLine As String
        Dim intPos As Integer
        ReadSetupFile = ""
        Dim FileLocation As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\config.txt"
        Try
            ' A missing file, or an empty one, stops the application. In the empty case ReadLine
            ' returns Nothing, strLine.Length throws, and the Catch exits. The function returns ""
            ' when either happens.
            If System.IO.File.Exists(FileLocation) Then
                Using SR As New System.IO.StreamReader(FileLocation)
                    strLine = SR.ReadLine
                    intPos = InStr(strLine, ",")
                    ReadSetupFile = Right(strLine, strLine.Length - intPos).Trim
                    SR.Close()
                End Using
            Else
                MessageBox.Show("File Not Found: " + FileLocation, "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Application.Exit only asks the message loops to close, so control still comes
                ' back to the caller with an empty result.
                Application.Exit()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Reading Setup File")
            Application.Exit()
        End Try

    End Function

    ''' <summary>
    ''' Loads the single company setup row into the MDI global settings used elsewhere, such as the
    ''' tax code read by CreateInvoiceInQB. Only the first row is read.
    ''' </summary>
    Public Sub LoadCompanySetup()
        Dim cmd As New SqlClient.SqlCommand
        Try
            MDI.DBConn.Open()

            cmd.CommandText = "SELECT * FROM CompanySetup"
            cmd.Connection = MDI.DBConn
            Dim rdr As SqlClient.SqlDataReader = cmd.ExecuteReader()
            If rdr.HasRows = True Then
                rdr.Read()
                ' Fields are read by position, so columns 0 to 13 of CompanySetup must stay in
                ' this order and hold strings. A NULL in any of them makes GetString throw, and
                ' the full exception text is shown.
                MDI.COMPANYNAME1 = rdr.GetString(0)
                MDI.COMPANYADDRESS1 = rdr.GetString(1)
                MDI.COMPANYADDRESS2 = rdr.GetString(2)
                MDI.COMPANYCITY = rdr.GetString(3)
                MDI.COMPANYSTATE = rdr.GetString(4)
                MDI.COMPANYZIP = rdr.GetString(5)
                MDI.COMPANYPHONE = rdr.GetString(6)
                MDI.COMPANYFAX = rdr.GetString(7)
                MDI.COMPANYEMAIL = rdr.GetString(8)
                MDI.COMPANYWEBSITE = rdr.GetString(9)
                MDI.COMPANYFID = rdr.GetString(10)
                MDI.COMPANYRECEIPTMESSAGE = rdr.GetString(11)
                MDI.QBITEMNAME = rdr.GetString(12)
                MDI.QBTAXCODE = rdr.GetString(13)
                rdr.Close()
            Else
                MessageBox.Show("Unable to find Company Setup Record!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Copies a style header and all its items from the current database's Style and StyleItems
    ''' tables into the site database chosen by NewDB. The copy gets the new name, the current user
    ''' and the current time. It returns the new style's ID, or 0 if anything fails.
    ''' </summary>
    Public Function CopyAStyle(SourceID As Int64, NewStyle As String, NewDB As String) As Int64
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Dim TableName As String
            If NewDB = "Sherman" Then
                TableName = "[AlnoMex].dbo.Style"
            ElseIf NewDB = "Florida" Then
                TableName = "[AlnoMexFlorida].dbo.Style"
            ElseIf NewDB = "North Carolina" Then
                TableName = "[AlnoMexNorthCarolina].dbo.Style"
            ElseIf NewDB = "Cleveland" Then
                TableName = "[AlnoMexCleveland].dbo.Style"
            ElseIf NewDB = "AW" Then
                TableName = "[AlnoMexAW].dbo.Style"
            End If
            Dim NewID As Int64

            MDI.DBConn.Open()
            ' The INSERT and the ID lookup run as one batch so that SCOPE_IDENTITY() refers to the
            ' row just inserted. ExecuteScalar then returns that row's ID. The source Style table
            ' is unqualified, so it resolves in the connection's own database, while the target is
            ' the chosen site table.
            Cmd.CommandText = "INSERT INTO " & TableName & " (Name, Description, CustomerPartNumber, CustomerID, Cost, Price, OrderPrintStyle, NonInventory, " &
            "EnteredBy, EnteredDate, InActive) SELECT @NewName, NULL, NULL, CustomerID, Cost, Price, OrderPrintStyle, NonInventory, @EnteredBy, @EnteredDate, InActive FROM " &
            "Style WHERE ID = @ID;SELECT ID FROM " & TableName & " WHERE ID = SCOPE_IDENTITY();"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@NewName", SqlDbType.VarChar)).Value = NewStyle
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@EnteredBy", SqlDbType.VarChar)).Value = MDI.CURRENTUSER
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@EnteredDate", SqlDbType.DateTime)).Value = Now()
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = SourceID
            Cmd.Connection = MDI.DBConn
            NewID = CLng(Cmd.ExecuteScalar)

            ' The items table name is built by appending "Items" to the style table name, so
            ' "[AlnoMexFlorida].dbo.Style" becomes "[AlnoMexFlorida].dbo.StyleItems". @EnteredBy,
            ' @EnteredDate and @ID are reused from the first statement.
            Cmd.CommandText = "INSERT INTO " & TableName & "Items (StyleID, StyleItem, Name, Description1, Description2, Description3, CutStyle, " &
            "CustomerPartNumber, Price, Fiber1ID, Fiber1BF, Fiber1Cost, Fiber2ID, Fiber2BF, Fiber2Cost, PolyfoamID, PolyfoamBF, PolyfoamCost, TotalCost, " &
            "PrintBundleLabel, QtyPerBundle, DepartmentID, Glue, ShippingReportID, PlantID, NonInventory, EnteredBy, EnteredDate, Qty, " &
            "CoilCushion) SELECT @NewStyleID, StyleItem, Name, Description1, Description2, Description3, CutStyle, CustomerPartNumber, Price, " &
            "Fiber1ID, Fiber1BF, Fiber1Cost, Fiber2ID, Fiber2BF, Fiber2Cost, PolyfoamID, PolyfoamBF, PolyfoamCost, TotalCost, PrintBundleLabel, " &
            "QtyPerBundle, DepartmentID, Glue, ShippingReportID, PlantID, NonInventory, @EnteredBy, @EnteredDate, Qty, CoilCushion " &
            "FROM StyleItems WHERE StyleID = @ID"
            ' Every copied item is given the new header's ID, which links the item copies to the
            ' copied style instead of the original.
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@NewStyleID", SqlDbType.BigInt)).Value = NewID
            Cmd.ExecuteNonQuery()
            Cmd.Dispose()

            Return NewID
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            MDI.DBConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Marks an order complete by writing MDI.ORDERSTATUSCOMPLETE into its Status. An unknown ID
    ''' updates no rows and raises no error.
    ''' </summary>
    Public Sub CloseOrder(OrderID As Int64)
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Cmd.CommandText = "UPDATE Orders SET Status = @Status WHERE ID = @ID"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = OrderID
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@Status", SqlDbType.VarChar)).Value = MDI.ORDERSTATUSCOMPLETE
            Cmd.Connection = MDI.DBConn

            MDI.DBConn.Open()
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    Public Sub DeleteOrder(OrderID As Int64)
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Cmd.CommandText = "DELETE FROM Orders WHERE ID = @ID"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = OrderID
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE FROM OrdersItems WHERE OrderID = @ID"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes a style and its items only when none of its items appear on any order. It returns
    ''' the number of distinct orders that use the style, so 0 means the style was deleted. On a
    ''' database error it also returns 0, after showing the message.
    ''' </summary>
    Public Function DeleteStyle(StyleID As Int64) As Int64
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Cmd.CommandText = "SELECT COUNT(DISTINCT OrderID) FROM OrdersItems WHERE ItemID IN (SELECT ID FROM StyleItems WHERE StyleID = @ID)"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = StyleID
            Dim PriorOrders As Int64 = CLng(Cmd.ExecuteScalar)

            If PriorOrders = 0 Then
                ' Items are removed before the header they belong to, and both deletes share the
                ' @ID parameter.
                Cmd.CommandText = "DELETE FROM StyleItems WHERE StyleID = @ID"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM Style WHERE ID = @ID"
                Cmd.ExecuteNonQuery()
            End If

            Return PriorOrders
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try

    End Function
    ''' <summary>
    ''' Recalculates costs and prices for every style and style item in the database, not just one,
    ''' in four dependent steps. The steps must run in this order: item costs, then item totals,
    ''' then style cost, then style price.
    ''' </summary>
    Public Sub UpdateStyleCosts()
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()

            'Calculate Fiber and Foam Costs
            Cmd.CommandText = "UPDATE StyleItems SET StyleItems.Fiber1Cost = StyleItems.Fiber1BF * F1.CostPerBF," &
            "StyleItems.Fiber2Cost = StyleItems.Fiber2BF * F2.CostPerBF,StyleItems.PolyfoamCost = StyleItems.PolyfoamBF * Foam.CostPerBF FROM " &
            "StyleItems LEFT JOIN Fiber F1 ON StyleItems.Fiber1ID = F1.ID LEFT JOIN Fiber F2 ON StyleItems.Fiber2ID = F2.ID LEFT JOIN " &
            "Polyfoam Foam ON StyleItems.PolyfoamID = Foam.ID"
            Cmd.ExecuteNonQuery()

            'Calculate TotalCost
            Cmd.CommandText = "UPDATE StyleItems SET TotalCost = ISNULL(Fiber1Cost,0)+ISNULL(Fiber2Cost,0)+ISNULL(PolyfoamCost,0)"
            Cmd.ExecuteNonQuery()

            'Calculate Style Cost
            Cmd.CommandText = "UPDATE Style SET Cost = ISNULL((SELECT ROUND(ISNULL(SUM(StyleItems.Fiber1Cost * StyleItems.Qty),0)+" &
            "ISNULL(SUM(StyleItems.Fiber2Cost * StyleItems.Qty),0)+ISNULL(SUM(StyleItems.PolyfoamCost * StyleItems.Qty),0),2) " &
            "FROM StyleItems WHERE StyleItems.StyleID = Style.ID GROUP BY StyleItems.StyleID),0) FROM Style "
            Cmd.ExecuteNonQuery()

            'Calculate Style Price
            Cmd.CommandText = "UPDATE Style SET Price = ISNULL((SELECT ROUND(ISNULL(SUM(StyleItems.Price * StyleItems.Qty),0),2) FROM " &
            "StyleItems WHERE StyleItems.StyleID = Style.ID GROUP BY StyleItems.StyleID),0) FROM Style"
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Changes the price of every style item belonging to one customer's styles by a fraction, then
    ''' reprices all styles. Percent is a fraction: 0.05 turns 10.00 into 10.00 + 0.50 = 10.50, and
    ''' a negative value lowers prices.
    ''' </summary>
    Public Sub ChangeCustomerStylePrice(CustomerID As Int64, Percent As Double)
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Cmd.CommandText = "UPDATE StyleItems SET StyleItems.Price = ROUND(StyleItems.Price+ROUND(StyleItems.Price * @Percent,2),2) FROM " &
            "StyleItems LEFT JOIN Style ON StyleItems.StyleID = Style.ID WHERE CustomerID = @CustomerID"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@CustomerID", SqlDbType.BigInt)).Value = CustomerID
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@Percent", SqlDbType.Float)).Value = Percent
            Cmd.ExecuteNonQuery()
            ' The shared connection is closed here because UpdateStyleCosts opens it again, and
            ' opening a connection that is already open throws. The later Close in Finally has no
            ' effect on a closed connection.
            MDI.DBConn.Close()

            UpdateStyleCosts()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same percentage change as ChangeCustomerStylePrice, but applied to every style item with the
    ''' given customer part number, across all customers. Style totals are then recalculated.
    ''' </summary>
    Public Sub ChangeStyleItemPrice(PartNumber As String, Percent As Double)
        Dim Cmd As New SqlClient.SqlCommand
        Try
            Cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Cmd.CommandText = "UPDATE StyleItems SET StyleItems.Price = ROUND(StyleItems.Price+ROUND(StyleItems.Price * @Percent,2),2) FROM " &
            "StyleItems WHERE CustomerPartNumber = @CustomerPartNumber"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@CustomerPartNumber", SqlDbType.VarChar)).Value = PartNumber
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@Percent", SqlDbType.Float)).Value = Percent
            Cmd.ExecuteNonQuery()
            ' Closed before UpdateStyleCosts for the same reason as in ChangeCustomerStylePrice:
            ' that routine opens the shared connection itself.
            MDI.DBConn.Close()

            UpdateStyleCosts()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Records a payment against an invoice and adds its amount to the matching order's AmountPaid.
    ''' The invoice ID is used as the order ID, so invoices and orders share IDs.
    ''' </summary>
    Public Sub CreateInvoicePayment(CustomerID As Int64, PaymentDate As Date, InvoiceID As Int64, PaymentAmount As Double, PaymentMemo As String)
        Try
            Dim Cmd As New SqlClient.SqlCommand
            Cmd.CommandText = "INSERT INTO InvoicePayments (CustomerID,PaymentDate,InvoiceID,PaymentAmount,PaymentMemo,EnteredBy,EnteredDate) " &
            "VALUES (@CustomerID,@PaymentDate,@InvoiceID,@PaymentAmount,@PaymentMemo,@EnteredBy,@EnteredDate)"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@CustomerID", SqlDbType.BigInt)).Value = CustomerID
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@PaymentDate", SqlDbType.DateTime)).Value = PaymentDate
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@InvoiceID", SqlDbType.BigInt)).Value = InvoiceID
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@PaymentAmount", SqlDbType.Float)).Value = PaymentAmount
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@PaymentMemo", SqlDbType.VarChar)).Value = PaymentMemo
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@EnteredBy", SqlDbType.VarChar)).Value = MDI.CURRENTUSER
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@EnteredDate", SqlDbType.DateTime)).Value = Now()
            Cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()
            Cmd.ExecuteNonQuery()

            'update order
            Cmd.CommandText = "UPDATE Orders SET AmountPaid = ISNULL(AmountPaid,0) + @PaymentAmount WHERE ID = @InvoiceID"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Marks an order as transferred only after CreateInvoiceInQB returns True, so a failed push
    ''' leaves TransferredToQB unchanged and the order can be sent again.
    ''' </summary>
    Public Sub TransferInvoiceToQB(OrderID As Int64)
        Dim Cmd As New SqlClient.SqlCommand
        If CreateInvoiceInQB(OrderID) Then
            Try
                Cmd.Connection = MDI.DBConn
                MDI.DBConn.Open()
                Cmd.CommandText = "UPDATE Orders SET TransferredToQB = 1 WHERE ID = @ID"
                Cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = OrderID
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show("Error connecting to Database. Check network connection and try again.", "Error Connecting To DB", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Finally
                MDI.DBConn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds a one-line invoice from the order header with the IBizQB Invoice component and adds
    ''' it through Invoice.Add. It returns True when Add completes, and False when the component or
    ''' the database throws.
    ''' </summary>
    Public Function CreateInvoiceInQB(OrderID As Int64) As Boolean
        Dim Invoice As New nsoftware.IBizQB.Invoice
        Dim Cmd As New SqlClient.SqlCommand

        Try
            ' Reset clears any values left on the component before the new invoice is filled in.
            Invoice.Reset()
            MDI.DBConn.Open()
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Load Order For Invoice And Push It Into QB
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Cmd.CommandText = "SELECT Orders.ID,Customer.Name,Orders.DeliveryDate,Terms.Days,Terms.Name,CustomerPurchaseOrder," &
            "Orders.Memo,Orders.Total,ISNULL(Customer.InvoiceItemName,'Style') AS InvoiceItemName FROM Orders LEFT JOIN Customer ON Orders.CustomerID = Customer.ID LEFT JOIN " &
            "Terms ON Orders.TermsID = Terms.ID WHERE Orders.ID = @ID"
            Cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = OrderID
            Cmd.Connection = MDI.DBConn
            Dim rdr As SqlClient.SqlDataReader = Cmd.ExecuteReader()
            If rdr.HasRows = True Then
                rdr.Read()
                ' Readers use fixed positions: 0 is the order ID, used as the invoice reference
                ' number, 1 the customer name, 2 the delivery date, 4 the terms name, 5 the PO, 6
                ' the memo, 7 the total and 8 the item name.
                Invoice.RefNumber = CType(rdr.GetInt64(0), String)
                Invoice.CustomerName = rdr.GetString(1)
                ' The delivery date is sent as a MM/dd/yyyy string, so 3 July becomes "07/03/…"
                ' regardless of the user's regional format.
                Invoice.TransactionDate = Format(rdr.GetDateTime(2), "MM/dd/yyyy")
                ' Terms, PO and memo are optional on the order, so each is set only when the
                ' column is not NULL.
                If Not rdr.IsDBNull(4) Then
                    Invoice.TermsName = rdr.GetString(4)
                End If
                If Not rdr.IsDBNull(5) Then
                    Invoice.PONumber = rdr.GetString(5)
                End If
                If Not rdr.IsDBNull(6) Then
                    Invoice.Memo = rdr.GetString(6)
                End If
                Invoice.IsToBePrinted = True
                Invoice.ItemCount = 1
                ' The invoice has one line for the whole order, named after the customer's
                ' InvoiceItemName, or "Style" when that is NULL, with quantity 1.
                Invoice.ItemName(0) = rdr.GetString(8)
                Invoice.ItemDescription(0) = rdr.GetString(8)
                Invoice.ItemQuantity(0) = 1
                ' The rate is the order total × 100 as an integer, so a total of 250.75 becomes
                ' 25075. GetFloat requires the Total column to be a SQL real.
                Invoice.ItemRate(0) = CType(rdr.GetFloat(7) * 100, Int32)
                Invoice.ItemTaxCodeName(0) = MDI.QBTAXCODE
                rdr.Close()
            Else
                MessageBox.Show("Unable to find Order Record!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Invoice.Add()
            Return True
        Catch ex As nsoftware.IBizQB.IBizQBException
            ' e.g. Catches updating a protected record, duplicate record, etc
            MessageBox.Show("Exception " + CType(ex.Code, String) + ": " + ex.Message)
            Return False
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False
        Finally
            MDI.DBConn.Close()
        End Try
    End Function
End Module
