Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Setup &amp; Utilities and Secured Setup &amp; Utilities: each screen saves what it edits and shows it
''' again when opened anew. Items and settings used here start with S25.
''' </summary>
Public Class SetupTests
    Implements IClassFixture(Of StandIn)

    Private Shared ReadOnly Property Config As RenroRia.clsConfiguration
        Get
            Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        End Get
    End Property

    ''' <summary>A control or component of a form, by its designer name.</summary>
    Private Shared Function Part(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(owner)
    End Function

    ''' <summary>
    ''' Runs the form; once shown, act runs on it. Every 100 ms answer gets each other open form
    ''' (dialogs, lookups, messages) and says whether it dealt with it; the messages' texts are returned.
    ''' </summary>
    Private Shared Function RunForm(ByVal form As Form, ByVal act As Action(Of Form), Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Using watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If f Is form Then Continue For
                                           If TypeOf f Is Energy_Trac.MessageBox Then
                                               messages.Add(f.Controls("lblMessage").Text)
                                               f.Close()
                                               Exit For
                                           End If
                                       Next
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If f IsNot form AndAlso answer IsNot Nothing AndAlso answer(f) Then Exit For
                                       Next
                                   End Sub
            AddHandler form.Shown, Sub() form.BeginInvoke(New MethodInvoker(Sub()
                                                                                  act(form)
                                                                                  If Not form.IsDisposed Then form.Close()
                                                                              End Sub))
            watch.Start()
            Application.Run(form)
        End Using
        Return messages
    End Function

    Private Shared Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub ChangeTicketMessageSavesTheMessageAndShowsItWhenOpenedAgain()
        Dim kept As Object = Scalar("SELECT vchrParamValue FROM tblMstConfig WHERE chrID = 'ticket_message'")
        Try
            RunForm(New Energy_Trac.ChangeTicketMessage, Sub(f)
                                                             CType(Part(f, "MemoTicketMessage"), Control).Text = "S25 Thank you for your business"
                                                             CType(Part(f, "btnSave"), DevExpress.XtraBars.BarItem).PerformClick()
                                                         End Sub)
            Dim shown As String = Nothing
            RunForm(New Energy_Trac.ChangeTicketMessage, Sub(f) shown = CType(Part(f, "MemoTicketMessage"), Control).Text)
            Assert.Equal("S25 Thank you for your business", shown)
        Finally
            StandIn.Execute("UPDATE tblMstConfig SET vchrParamValue = @p0 WHERE chrID = 'ticket_message'", If(kept, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub EditSubstituteProductsAddsAndRemovesASubstituteAndItsSaleItem()
        For Each item In {"S25SUB", "S25SALE"}
            StandIn.Execute("INSERT IGNORE INTO tblMstItemMaster1 (initm, indesc) VALUES (@p0, @p1)", item, item & " desc")
        Next
        Dim pick As String = "S25SUB"
        ' The item lookup: the wanted item focused, then Select.
        Dim answer As Func(Of Form, Boolean) = Function(f)
                                                   If Not TypeOf f Is Energy_Trac.Lookup Then Return False
                                                   Dim grv = CType(Part(f, "grvLookup"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                   For r As Integer = 0 To grv.RowCount - 1
                                                       If grv.GetRowCellValue(r, "initm").ToString.Trim = pick Then
                                                           grv.FocusedRowHandle = r
                                                           grv.GetDataRow(r)("Select") = True
                                                       End If
                                                   Next
                                                   CType(Part(f, "btnSelect"), DevExpress.XtraBars.BarItem).PerformClick()
                                                   Return True
                                               End Function
        Try
            RunForm(New Energy_Trac.EditSubstituteProduct, Sub(f)
                                                               CType(Part(f, "btnAddItem"), DevExpress.XtraBars.BarItem).PerformClick()
                                                               pick = "S25SALE"
                                                               CType(Part(f, "btnAddSaleItem"), DevExpress.XtraBars.BarItem).PerformClick()
                                                           End Sub, answer)
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM tblSubstituteItems WHERE chrSubstituteItem = 'S25SUB' AND chrSaleItem = 'S25SALE'")))

            ' Opened again, the screen shows the pair; deleting the sale item removes it.
            Dim saleItems As Integer = -1
            RunForm(New Energy_Trac.EditSubstituteProduct, Sub(f)
                                                               Dim grv = CType(Part(f, "grvSubstitute"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                               For r As Integer = 0 To grv.RowCount - 1
                                                                   If grv.GetRowCellValue(r, "item_no").ToString.Trim = "S25SUB" Then grv.FocusedRowHandle = r
                                                               Next
                                                               f.GetType().GetMethod("LoadSaleItems", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing)
                                                               Dim sale = CType(Part(f, "grvSaleItems"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                               saleItems = sale.RowCount
                                                               Assert.Equal("S25SALE", sale.GetRowCellValue(0, "item_no").ToString.Trim)
                                                               CType(Part(f, "btnDeleteSaleItem"), DevExpress.XtraBars.BarItem).PerformClick()
                                                           End Sub)
            Assert.Equal(1, saleItems)
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM tblSubstituteItems WHERE chrSubstituteItem = 'S25SUB' AND chrSaleItem = 'S25SALE'")))
        Finally
            StandIn.Execute("DELETE FROM tblSubstituteItems WHERE chrSubstituteItem LIKE 'S25%'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'S25%'")
        End Try
    End Sub

    <Fact>
    Public Sub AWrongPasswordGivesTheRefusalAndTheSetOneOpensTheScreen()
        Dim kept As String = Config.MasterPassword
        Config.MasterPassword = "S25PASS"
        Dim typed As String = "WRONG"
        Dim opened As Boolean = False
        Dim answer As Func(Of Form, Boolean) = Function(f)
                                                   If TypeOf f Is Energy_Trac.EnterPassword Then
                                                       CType(Part(f, "txtPassword"), Control).Text = typed
                                                       CType(Part(f, "btnOK"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                                       Return True
                                                   End If
                                                   If TypeOf f Is Energy_Trac.ChangeProductPrices Then
                                                       opened = True
                                                       f.Close()
                                                       Return True
                                                   End If
                                                   Return False
                                               End Function
        Try
            Dim messages = RunForm(New Energy_Trac.MenuSetup, Sub(f) CType(Part(f, "btnChangeProductPrices"), DevExpress.XtraEditors.SimpleButton).PerformClick(), answer)
            Assert.Contains("The password entered is incorrect. Access denied.", messages)
            Assert.False(opened)
            typed = "s25pass"
            RunForm(New Energy_Trac.MenuSetup, Sub(f) CType(Part(f, "btnChangeProductPrices"), DevExpress.XtraEditors.SimpleButton).PerformClick(), answer)
            Assert.True(opened)
        Finally
            Config.MasterPassword = kept
        End Try
    End Sub

    <Fact>
    Public Sub ATicketControlsAndASystemControlsSettingAreSavedAndReadBack()
        Dim kept1 As Object = Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'prncoopnam'")
        Dim kept2 As Object = Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'coop_name'")
        Dim msg As String = ""
        Try
            Assert.True(Config.UpdateConfigurationData("prncoopnam", "N", msg))
            Assert.True(Config.UpdateConfigurationData("coop_name", "S25 Coop", msg))
            Dim ds As New DataSet
            Assert.True(Config.GetLaptopSetupPageOne(ds, msg))
            ' Page one fills its fields by row order: the co-op name flag is the first.
            Assert.Equal("prncoopnam", ds.Tables("tblConfigPage").Rows(0)("chrID").ToString.Trim)
            Assert.Equal("N", ds.Tables("tblConfigPage").Rows(0)("chrParamValue").ToString.Trim)
            Assert.True(Config.GetSystemSetupPageFive(ds, msg))
            Assert.Equal("S25 Coop", ds.Tables("tblSystemSetupPageFive").Select("chrid = 'coop_name'")(0)("chrparamvalue").ToString.Trim)
        Finally
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'prncoopnam'", If(kept1, DBNull.Value))
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'coop_name'", If(kept2, DBNull.Value))
        End Try
    End Sub
End Class
