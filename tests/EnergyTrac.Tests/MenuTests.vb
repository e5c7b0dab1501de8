Imports System.Reflection
Imports System.Windows.Forms

' The EnergyTrac tests share ET2000TS: one runs at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' EnergyTrac's main menu over the SQL Server stand-in and a new truck's ET2000TS.
''' </summary>
Public Class MenuTests
    Implements IClassFixture(Of StandIn)

    <Fact>
    Public Sub MainMenuLoadsAgainstTheDatabaseAndWarnsOfEmptyPrimaryTables()
        Dim warning As String = Nothing
        Dim counts(5) As Integer, msg As String = ""
        Assert.True(New RenroRia.clsFileTransfer().CheckPrimaryTables(counts(0), counts(1), counts(2), counts(3), counts(4), counts(5), msg))
        Using menu As New Energy_Trac.Menu, watch As New Timer With {.Interval = 100}
            ' The warning is a modal project MessageBox shown from Menu_Shown: read it, then close it.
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

            ' Menu_Load's checks: the instance answers as SQL Server 2008 or later, and ET2000TS opens.
            Dim check As Func(Of String, Object) = Function(name) GetType(Energy_Trac.Menu).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, {".\EnergyTrac"})
            Assert.True(CBool(check("isSQL2008Exist")))
            Assert.True(CBool(check("isDBExist")))
        End Using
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
End Class
