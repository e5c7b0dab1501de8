Imports System.Reflection
Imports System.Windows.Forms

' The EnergyTrac tests share ET2000TS: one runs at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' EnergyTrac's main menu over the SQL Server stand-in and a new truck's ET2000TS.
''' </summary>
Public Class MenuTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>
    ''' Runs the menu until it is shown, answers Menu_Shown's warning if one comes, and returns its
    ''' text (Nothing when none came) with the menu's SQL check on the instance named.
    ''' </summary>
    Private Shared Function ShowMenu(ByVal instance As String, ByRef serverFound As Boolean, ByRef databaseFound As Boolean) As String
        Dim warning As String = Nothing
        Using menu As New Energy_Trac.Menu, watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If TypeOf f Is Energy_Trac.MessageBox Then
                                               warning = f.Controls("lblMessage").Text
                                               f.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            AddHandler menu.Shown, Sub() menu.BeginInvoke(New MethodInvoker(AddressOf menu.Close))
            watch.Start()
            Application.Run(menu)
            Dim check As Func(Of String, Boolean) = Function(name) CBool(GetType(Energy_Trac.Menu).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, {instance}))
            serverFound = check("isSQL2008Exist")
            databaseFound = check("isDBExist")
        End Using
        Return warning
    End Function

    <Fact>
    Public Sub MainMenuLoadsAgainstTheDatabaseAndWarnsOfEmptyPrimaryTables()
        Dim counts(5) As Integer, msg As String = "", serverFound, databaseFound As Boolean
        Assert.True(New RenroRia.clsFileTransfer().CheckPrimaryTables(counts(0), counts(1), counts(2), counts(3), counts(4), counts(5), msg))
        Dim warning As String = ShowMenu(".\EnergyTrac", serverFound, databaseFound)

        ' Menu_Load's checks: the instance answers as SQL Server 2008 or later, and ET2000TS opens.
        Assert.True(serverFound)
        Assert.True(databaseFound)
        ' A new truck's primary tables are empty; each empty one is named (fuel taxes are not checked).
        Dim names = {"Customers", "Sales Tax", "Terms", "Inventory Items", "Locations"}
        If Array.IndexOf(counts, 0) > 4 OrElse Array.IndexOf(counts, 0) = -1 Then
            Assert.Null(warning)
        Else
            Assert.StartsWith("Primary table(s) without records:", warning)
            For k As Integer = 0 To 4
                Assert.Equal(counts(k) = 0, warning.Contains(vbCrLf & names(k) & vbCrLf))
            Next
        End If
    End Sub

    <Fact>
    Public Sub WithEveryPrimaryTableFilledNoWarningComesAndAMissingInstanceFailsTheChecks()
        Dim tables = {"tblMstCustomer", "tblMstSalesTax", "tblMstTerms", "tblMstItemMaster1", "tblMstLocation"}
        Dim keys = {"cust_id", "chrSalesTaxID", "chrTermsCode", "initm", "bp_no"}
        Dim serverFound, databaseFound As Boolean
        For k As Integer = 0 To 4
            StandIn.Execute("INSERT INTO " & tables(k) & " (" & keys(k) & ") VALUES (@p0)", "~1")
        Next
        Try
            Assert.Null(ShowMenu(".\NoSuchInstance", serverFound, databaseFound))
            Assert.False(serverFound)
            Assert.False(databaseFound)
        Finally
            For k As Integer = 0 To 4
                StandIn.Execute("DELETE FROM " & tables(k) & " WHERE " & keys(k) & " LIKE @p0", "~%")
            Next
        End Try
    End Sub
End Class
