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
        ' Part gives back the member of that name from the form or component, taking a property of
        ' that name first and a field only when no such property exists, public or not. If neither
        ' exists, GetField yields Nothing and the GetValue call throws, so a misspelt designer
        ' name fails the test with an exception instead of handing back Nothing.
        Dim p = owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(owner)
    End Function

    ''' <summary>
    ''' Click presses a toolbar or ribbon BarItem or a SimpleButton, whichever kind the named member
    ''' is; any other kind of control fails the cast with an InvalidCastException.
    ''' </summary>
    Private Shared Sub Click(ByVal owner As Object, ByVal name As String)
        Dim item = Part(owner, name)
        If TypeOf item Is DevExpress.XtraBars.BarItem Then CType(item, DevExpress.XtraBars.BarItem).PerformClick() Else CType(item, DevExpress.XtraEditors.SimpleButton).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the menu and clicks its button; the screen it opens (of type screen) gets act once
    ''' shown, then closes. Other dialogs (lookups, file dialogs) go to answer. Returns the messages.
    ''' </summary>
    Private Shared Function RunMenu(ByVal menu As Form, ByVal button As String, ByVal screen As Type, ByVal act As Action(Of Form), Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As List(Of String)
        ' started makes sure act is queued only once. Without it, act would be queued again on
        ' every 100 ms tick for as long as the screen stays open, because the timer keeps offering
        ' every open form.
        Dim started As Boolean = False
        ' RunMenu is built on RunForm: the menu's act is a click on the button, and the screen
        ' that the click opens is then driven through the answer handler that RunForm calls on
        ' each tick. Once the click returns, RunForm closes the menu and Application.Run ends.
        Return RunForm(menu, Sub(m) Click(m, button), Function(f)
                                                          If f.GetType() Is screen Then
                                                              ' Waiting for Visible means act runs on a screen
                                                              ' that has finished showing, so its controls are
                                                              ' already filled. A screen that is not yet visible
                                                              ' is simply offered again on the next tick.
                                                              If Not started AndAlso f.Visible Then
                                                                  started = True
                                                                  ' The call is posted with BeginInvoke so that act
                                                                  ' runs from the message loop after the tick handler
                                                                  ' returns, instead of inside it. The screen is
                                                                  ' closed afterwards only if act did not already
                                                                  ' close and dispose it.
                                                                  f.BeginInvoke(New MethodInvoker(Sub()
                                                                                                      act(f)
                                                                                                      If Not f.IsDisposed Then f.Close()
                                                                                                  End Sub))
                                                              End If
                                                              ' Returning False for the screen lets RunForm's loop
                                                              ' go on to the other open forms in the same tick, so
                                                              ' a lookup or dialog opened over the screen is still
                                                              ' answered.
                                                              Return False
                                                          End If
                                                          ' Any form other than the screen goes to the
                                                          ' caller's answer. With no answer given, nothing is
                                                          ' handled and the result is False.
                                                          Return answer IsNot Nothing AndAlso answer(f)
                                                      End Function)
    End Function

    ''' <summary>The item lookup: the row whose initm is wanted() ticked and focused, then Select.</summary>
    Private Shared Function PickItem(ByVal wanted As Func(Of String)) As Func(Of Form, Boolean)
        ' The handler ignores every form that is not a visible Lookup, and a lookup that is not
        ' yet shown is offered again 100 ms later. It always returns True once it has clicked
        ' Select, which stops RunForm's loop for that tick.
        Return Function(f)
                   If Not TypeOf f Is Energy_Trac.Lookup OrElse Not f.Visible Then Return False
                   Dim grv = CType(Part(f, "grvLookup"), DevExpress.XtraGrid.Views.Grid.GridView)
                   ' When the grid has no initm column, the key is MeterNo and the test below is
                   ' true on the very first row, so row 0 is chosen whatever wanted() returns. For
                   ' example, a lookup listing meters 1 and 2 gets meter 1. An empty grid ticks
                   ' nothing, but Select is still clicked.
                   Dim key As String = If(grv.Columns("initm") IsNot Nothing, "initm", "MeterNo")
                   For r As Integer = 0 To grv.RowCount - 1
                       ' wanted is called at the moment of comparison, not when PickItem is built,
                       ' so a caller can change the item it wants between two lookups. The cell
                       ' text is trimmed, so padding in the stored code does not stop a match.
                       If grv.GetRowCellValue(r, key).ToString.Trim = wanted() OrElse key = "MeterNo" Then
                           grv.FocusedRowHandle = r
                           ' The row is both focused and ticked in its Select column, so the pick
                           ' holds whichever of the two the lookup reads. Exit For keeps the first
                           ' matching row.
                           grv.GetDataRow(r)("Select") = True
                           Exit For
                       End If
                   Next
                   CType(Part(f, "btnSelect"), DevExpress.XtraBars.BarItem).PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>Mono's file dialog: the file name typed, then its Open/Save button.</summary>
    Private Shared Function AnswerFile(ByVal file As String) As Func(Of Form, Boolean)
        Return Function(f)
                   ' The file dialog is recognised only by CommonDialog appearing in its type's
                   ' full name, together with being visible. Every other form gets False, so other
                   ' handlers can still deal with it.
                   If Not f.GetType().FullName.Contains("CommonDialog") OrElse Not f.Visible Then Return False
                   Dim all As New List(Of Control)
                   ' The walk collects the whole control tree in depth-first order, because the
                   ' name box and the buttons can sit inside nested panels instead of directly on
                   ' the form.
                   Dim walk As Action(Of Control) = Sub(c)
                                                        all.Add(c)
                                                        For Each k As Control In c.Controls
                                                            walk(k)
                                                        Next
                                                    End Sub
                   walk(f)
                   ' The first combo box with the DropDown style (an editable one) is taken as the
                   ' file name box. First throws InvalidOperationException when there is none,
                   ' which ends the test with an error.
                   all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   ' The ampersand is removed because it marks a mnemonic in button text, so
                   ' "&Save" still matches. Accepting either Save or Open lets this one handler
                   ' serve both the export dialog and the import dialog.
                   all.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>The settings (in tblMstConfig) a test changes, put back afterwards.</summary>
    Private Shared Function Keep(ParamArray ids() As String) As Dictionary(Of String, Object)
        ' The values are keyed by chrID, so passing the same id twice keeps a single entry. They
        ' are read before any change is made, so they can be put back in the Finally block.
        Dim kept As New Dictionary(Of String, Object)
        For Each id In ids
            kept(id) = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = @p0", id)
        Next
        Return kept
    End Function

    ''' <summary>
    ''' PutBack writes each kept value back with an UPDATE, turning Nothing into DBNull. It only
    ''' changes rows that still exist; a row deleted meanwhile is not created again.
    ''' </summary>
    Private Shared Sub PutBack(ByVal kept As Dictionary(Of String, Object))
        For Each pair In kept
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = @p1", If(pair.Value, DBNull.Value), pair.Key)
        Next
    End Sub

    ''' <summary>
    ''' Runs the form; once shown, act runs on it. Every 100 ms answer gets each other open form
    ''' (dialogs, lookups, messages) and says whether it dealt with it; the messages' texts are returned.
    ''' </summary>
    Private Shared Function RunForm(ByVal form As Form, ByVal act As Action(Of Form), Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As List(Of String)
        ' messages collects the text of each message form that the timer answers, in the order the
        ' forms were answered.
        Dim messages As New List(Of String)
        ' This is the Windows Forms timer, so Tick runs on the UI thread of the loop started by
        ' Application.Run, and it also fires inside the loops of modal dialogs. Disposing it when
        ' Using ends stops the ticks once Run returns.
        Using watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick, Sub()
                                       ' The open forms are copied with ToArray before the loop,
                                       ' because answering a form closes it and would otherwise
                                       ' change the collection while it is being walked.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If f Is form Then Continue For
                                           ' Setting DialogResult to Yes closes the application's
                                           ' own message form and answers Yes to any confirmation
                                           ' it asks. Exit For limits each tick to one message, so
                                           ' message forms stacked on top of each other are
                                           ' answered on consecutive ticks.
                                           If TypeOf f Is Energy_Trac.MessageBox Then
                                               messages.Add(f.Controls("lblMessage").Text)
                                               f.DialogResult = DialogResult.Yes
                                               Exit For
                                           End If
                                       Next
                                       ' Mono's file dialogs are not among the open forms: the active form is looked at too.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).Concat({Form.ActiveForm}).Where(Function(x) x IsNot Nothing).Distinct().ToArray()
                                           If f IsNot form AndAlso answer IsNot Nothing AndAlso answer(f) Then Exit For
                                       Next
                                   End Sub
            ' The work is posted from Shown, so act runs once the form is on screen and its Shown
            ' handlers have finished. Closing the form afterwards ends Application.Run; the check
            ' on IsDisposed skips the close when act has already disposed the form.
            AddHandler form.Shown, Sub() form.BeginInvoke(New MethodInvoker(Sub()
                                                                                  act(form)
                                                                                  If Not form.IsDisposed Then form.Close()
                                                                              End Sub))
            watch.Start()
            ' Application.Run blocks until the form closes, so everything act and answer do is
            ' finished before messages is returned.
            Application.Run(form)
        End Using
        Return messages
    End Function

    <Fact>
    Public Sub ChangeTicketMessageSavesTheMessageAndShowsItWhenOpenedAgain()
        ' The ticket message is kept in vchrParamValue, not chrParamValue, so Keep and PutBack
        ' cannot be used here and the value is saved and restored by hand.
        Dim kept As Object = StandIn.Scalar("SELECT vchrParamValue FROM tblMstConfig WHERE chrID = 'ticket_message'")
        Try
            ' The message is saved through one instance of the form, and a new instance is then
            ' opened. That way the second instance can only show the text by reading it back from
            ' the database.
            RunForm(New Energy_Trac.ChangeTicketMessage, Sub(f)
                                                             CType(Part(f, "MemoTicketMessage"), Control).Text = "S25 Thank you for your business"
                                                             CType(Part(f, "btnSave"), DevExpress.XtraBars.BarItem).PerformClick()
                                                         End Sub)
            Dim shown As String = Nothing
            RunForm(New Energy_Trac.ChangeTicketMessage, Sub(f) shown = CType(Part(f, "MemoTicketMessage"), Control).Text)
            Assert.Equal("S25 Thank you for your business", shown)
        Finally
            ' Restoring in Finally puts the old message back even when the assertion fails;
            ' Nothing is written as DBNull.
            StandIn.Execute("UPDATE tblMstConfig SET vchrParamValue = @p0 WHERE chrID = 'ticket_message'", If(kept, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub EditSubstituteProductsAddsAndRemovesASubstituteAndItsSaleItem()
        ' INSERT IGNORE leaves any existing row with the same key alone, so a rerun after an
        ' interrupted cleanup does not fail on the insert.
        For Each item In {"S25SUB", "S25SALE"}
            StandIn.Execute("INSERT IGNORE INTO tblMstItemMaster1 (initm, indesc) VALUES (@p0, @p1)", item, item & " desc")
        Next
        ' pick is captured by the answer handler below and read each time a lookup is answered.
        ' Changing it between the two clicks sends S25SUB to the first lookup and S25SALE to the
        ' second.
        Dim pick As String = "S25SUB"
        ' The item lookup: the wanted item focused, then Select.
        Dim answer As Func(Of Form, Boolean) = Function(f)
                                                   ' Unlike PickItem, this handler does not wait for
                                                   ' the lookup to be visible. It also does not stop at
                                                   ' the first match, so when codes repeat, the last
                                                   ' matching row ends up focused.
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
            ' Exactly one row pairing the substitute with its sale item is expected. A second row
            ' would show that the pair had been stored twice.
            Assert.Equal(1L, CLng(StandIn.Scalar("SELECT COUNT(*) FROM tblSubstituteItems WHERE chrSubstituteItem = 'S25SUB' AND chrSaleItem = 'S25SALE'")))

            ' Opened again, the screen shows the pair; deleting the sale item removes it.
            Dim saleItems As Integer = -1
            RunForm(New Energy_Trac.EditSubstituteProduct, Sub(f)
                                                               Dim grv = CType(Part(f, "grvSubstitute"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                               For r As Integer = 0 To grv.RowCount - 1
                                                                   ' The S25SUB row is focused so that the sale items
                                                                   ' loaded next belong to it.
                                                                   If grv.GetRowCellValue(r, "item_no").ToString.Trim = "S25SUB" Then grv.FocusedRowHandle = r
                                                               Next
                                                               ' LoadSaleItems is a non-public instance method,
                                                               ' found by reflection and called with no arguments,
                                                               ' so the sale item grid is filled for the focused
                                                               ' substitute. If it is renamed, GetMethod returns
                                                               ' Nothing and the call throws.
                                                               f.GetType().GetMethod("LoadSaleItems", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing)
                                                               Dim sale = CType(Part(f, "grvSaleItems"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                               ' saleItems starts at -1, so if act never ran, the
                                                               ' assertion after RunForm fails instead of passing
                                                               ' with a default of 0.
                                                               saleItems = sale.RowCount
                                                               Assert.Equal("S25SALE", sale.GetRowCellValue(0, "item_no").ToString.Trim)
                                                               CType(Part(f, "btnDeleteSaleItem"), DevExpress.XtraBars.BarItem).PerformClick()
                                                           End Sub)
            Assert.Equal(1, saleItems)
            Assert.Equal(0L, CLng(StandIn.Scalar("SELECT COUNT(*) FROM tblSubstituteItems WHERE chrSubstituteItem = 'S25SUB' AND chrSaleItem = 'S25SALE'")))
        Finally
            ' Cleanup removes every row whose code starts with S25, including rows left over by
            ' earlier runs that did not finish.
            StandIn.Execute("DELETE FROM tblSubstituteItems WHERE chrSubstituteItem LIKE 'S25%'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'S25%'")
        End Try
    End Sub

    <Fact>
    Public Sub AWrongPasswordGivesTheRefusalAndTheSetOneOpensTheScreen()
        ' The master password lives on the shared configuration object, so it is kept here and set
        ' back in Finally.
        Dim kept As String = Config.MasterPassword
        Config.MasterPassword = "S25PASS"
        Dim typed As String = "WRONG"
        Dim opened As Boolean = False
        ' The one handler serves both runs: it types whatever typed holds at the time the password
        ' form appears and presses OK. When the target screen opens, it records that and closes it
        ' at once.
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
            ' The refusal is matched as the exact text of the message form, spaces and punctuation
            ' included.
            Assert.Contains("The password entered is incorrect. Access denied.", messages)
            Assert.False(opened)
            ' The password set is "S25PASS" and "s25pass" is typed, so the screen opening shows
            ' that the comparison accepted input that differs only in letter case.
            typed = "s25pass"
            RunForm(New Energy_Trac.MenuSetup, Sub(f) CType(Part(f, "btnChangeProductPrices"), DevExpress.XtraEditors.SimpleButton).PerformClick(), answer)
            Assert.True(opened)
        Finally
            Config.MasterPassword = kept
        End Try
    End Sub

    <Fact>
    Public Sub ChangeProductPricesSavesTwoPricesAndShowsThemWhenOpenedAgain()
        ' The prices are inserted under bp_no S25 and DriverID is set to the same value, which
        ' matches the inserted rows to the driver whose prices the screen edits. The old DriverID
        ' is restored in Finally.
        Dim keptDriver As String = Config.DriverID
        StandIn.Execute("INSERT IGNORE INTO tblMstItemMaster1 (initm, indesc) VALUES ('S25P1', 'Diesel'), ('S25P2', 'Gas')")
        StandIn.Execute("INSERT IGNORE INTO tblMstItemPrice (bp_no, initm, postprice) VALUES ('S25', 'S25P1', 3.1), ('S25', 'S25P2', 2.9)")
        Config.DriverID = "S25"
        ' price returns the grid row index of the item, or -1 when the item is not listed.
        Dim price = Function(grv As DevExpress.XtraGrid.Views.Grid.GridView, item As String) As Integer
                        For r As Integer = 0 To grv.RowCount - 1
                            If grv.GetRowCellValue(r, "initm").ToString.Trim = item Then Return r
                        Next
                        Return -1
                    End Function
        Try
            RunForm(New Energy_Trac.ChangeProductPrices, Sub(f)
                                                             Dim grv = CType(Part(f, "grvProductPrice"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                             ' The new prices are written straight into the
                                                             ' grid's data rows as Decimal values, bypassing the
                                                             ' cell editor, and then Save is pressed.
                                                             grv.GetDataRow(price(grv, "S25P1"))("postprice") = 3.25D
                                                             grv.GetDataRow(price(grv, "S25P2"))("postprice") = 2.75D
                                                             Click(f, "btnSave")
                                                         End Sub)
            Dim shown As New List(Of Decimal)
            RunForm(New Energy_Trac.ChangeProductPrices, Sub(f)
                                                             Dim grv = CType(Part(f, "grvProductPrice"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                             shown.Add(CDec(grv.GetRowCellValue(price(grv, "S25P1"), "postprice")))
                                                             shown.Add(CDec(grv.GetRowCellValue(price(grv, "S25P2"), "postprice")))
                                                         End Sub)
            ' The prices are compared in the order they were read: S25P1 first, then S25P2.
            Assert.Equal({3.25D, 2.75D}, shown)
        Finally
            Config.DriverID = keptDriver
            StandIn.Execute("DELETE FROM tblMstItemPrice WHERE bp_no = 'S25'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'S25%'")
        End Try
    End Sub

    <Fact>
    Public Sub EditFavoriteItemsAddsAndRemovesAFavouriteKeptAfterReopening()
        ' The screen saves the whole list (all rows deleted, then written again): the list as it
        ' was is put back afterwards.
        Dim kept As New DataTable
        ' The whole table is copied through a direct connection, with the connection string read
        ' from the file, because the screen rewrites every row and a single kept value would not
        ' be enough to restore it.
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), da As New SqlDataAdapter("SELECT chrItemID, chrItemDesc, intSortOrder FROM tblFavoriteItems", conn)
            da.Fill(kept)
        End Using
        StandIn.Execute("INSERT IGNORE INTO tblMstItemMaster1 (initm, indesc) VALUES ('S25FAV1', 'Kerosene')")
        ' listed returns the trimmed item IDs in the order the grid shows them.
        Dim listed = Function(f As Form) As String()
                         Dim grv = CType(Part(f, "grvFavorite"), DevExpress.XtraGrid.Views.Grid.GridView)
                         Return Enumerable.Range(0, grv.RowCount).Select(Function(r) grv.GetRowCellValue(r, "chrItemID").ToString.Trim).ToArray()
                     End Function
        Try
            RunForm(New Energy_Trac.EditFavoriteItem, Sub(f)
                                                          Click(f, "btnAddItem")
                                                          Click(f, "btnSave")
                                                      End Sub, PickItem(Function() "S25FAV1"))
            ' The description stored with the favourite is the indesc inserted above, so
            ' "Kerosene" here shows it was taken from the item master.
            Assert.Equal("Kerosene", CStr(StandIn.Scalar("SELECT chrItemDesc FROM tblFavoriteItems WHERE chrItemID = 'S25FAV1'")).Trim)
            Dim shown() As String = Nothing
            RunForm(New Energy_Trac.EditFavoriteItem, Sub(f)
                                                          shown = listed(f)
                                                          Dim grv = CType(Part(f, "grvFavorite"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                          ' The focus is put on the S25FAV1 row before Delete,
                                                          ' so that row is the one removed. The list is then
                                                          ' saved, and the third run checks that the removal
                                                          ' was kept.
                                                          grv.FocusedRowHandle = Array.IndexOf(shown, "S25FAV1")
                                                          Click(f, "btnDeleteItem")
                                                          Click(f, "btnSave")
                                                      End Sub)
            Assert.Contains("S25FAV1", shown)
            RunForm(New Energy_Trac.EditFavoriteItem, Sub(f) shown = listed(f))
            Assert.DoesNotContain("S25FAV1", shown)
        Finally
            ' Every row is deleted and the copy taken at the start is written back, so the
            ' favourites end up as they were, sort order included.
            StandIn.Execute("DELETE FROM tblFavoriteItems")
            For Each row As DataRow In kept.Rows
                StandIn.Execute("INSERT INTO tblFavoriteItems (chrItemID, chrItemDesc, intSortOrder) VALUES (@p0, @p1, @p2)", row(0), row(1), row(2))
            Next
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'S25%'")
        End Try
    End Sub

    <Fact>
    Public Sub EditProductCodesMapsAnItemOnTheMeterToAProductCode()
        Dim keptMeters As Integer = Config.NumberOfMeters
        StandIn.Execute("INSERT IGNORE INTO tblMstItemMaster1 (initm, indesc) VALUES ('S25MTR1', 'Diesel'), ('S25MTR2', 'Off-road diesel')")
        ' Meter 1 already has a mapping for S25MTR1, so the grid is not empty when the screen
        ' opens. PickItem answers any lookup that has no initm column with its first row.
        StandIn.Execute("INSERT IGNORE INTO tblMeterProductCode (Inv_Item, meterno, Meter_Product_Code) VALUES ('S25MTR1', 1, '05')")
        ' With the number of meters set to 1, the new mapping is looked for on meter 1. The old
        ' count is restored in Finally.
        Config.NumberOfMeters = 1
        Try
            RunForm(New Energy_Trac.EditProductCodes, Sub(f)
                                                          Click(f, "btnAddItem")
                                                          CType(Part(f, "txtProductCode"), Control).Text = "07"
                                                          Click(f, "btnSave")
                                                      End Sub, PickItem(Function() "S25MTR2"))
            ' The saved code is read back for the picked item on meter 1 and trimmed before it is
            ' compared.
            Assert.Equal("07", CStr(StandIn.Scalar("SELECT Meter_Product_Code FROM tblMeterProductCode WHERE Inv_Item = 'S25MTR2' AND meterno = 1")).Trim)
            Dim shown As String = Nothing
            RunForm(New Energy_Trac.EditProductCodes, Sub(f)
                                                          Dim grv = CType(Part(f, "grvSubstitute"), DevExpress.XtraGrid.Views.Grid.GridView)
                                                          For r As Integer = 0 To grv.RowCount - 1
                                                              ' The description and the code are joined with a
                                                              ' space, so the item picked and given code 07 reads
                                                              ' "Off-road diesel 07".
                                                              If grv.GetRowCellValue(r, "Inv_Item").ToString.Trim = "S25MTR2" Then shown = grv.GetRowCellValue(r, "indesc").ToString & " " & grv.GetRowCellValue(r, "Meter_Product_Code").ToString
                                                          Next
                                                      End Sub)
            Assert.Equal("Off-road diesel 07", shown)
        Finally
            Config.NumberOfMeters = keptMeters
            StandIn.Execute("DELETE FROM tblMeterProductCode WHERE Inv_Item LIKE 'S25%'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'S25%'")
        End Try
    End Sub

    <Fact>
    Public Sub BackupDatabaseWritesTheBackupAndTheFilesZipAndSetsTheBackupDate()
        Dim kept = Keep("last_backup_date")
        Dim folder As String = Application.StartupPath
        ' The backup file is named after the database in the startup folder. Both files are
        ' deleted beforehand, and File.Delete does not throw when a file is missing, so the checks
        ' below can only pass on files written by this run.
        Dim bak As String = Path.Combine(folder, Config.DatabaseName.Trim)
        File.Delete(bak)
        File.Delete(Path.Combine(folder, "BackFiles.zip"))
        ' An old date is set first so that a changed last_backup_date is visible afterwards.
        StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '01/01/2000' WHERE chrID = 'last_backup_date'")
        Try
            ' The screen gets no input: act returns at once and RunMenu closes the screen, so the
            ' test checks only what opening it produces.
            Dim messages = RunMenu(New Energy_Trac.MenuSetup, "btnBackupDatabase", GetType(Energy_Trac.BackupDatabase), Sub(f) Return)
            Assert.Contains("The database and files have been backed up.  Thank you.....", messages)
            Assert.True(New FileInfo(bak).Length > 0)
            Assert.True(File.Exists(Path.Combine(folder, "BackFiles.zip")))
            ' After the backup, last_backup_date is expected to hold the same value as bill_date.
            Assert.Equal(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'bill_date'"), StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_backup_date'"))
        Finally
            PutBack(kept)
        End Try
    End Sub

    <Fact>
    Public Sub ChangeTicketControlsSavesAPageOneSettingReadBackWhenOpenedAgain()
        Dim kept = Keep("prncoopnam")
        ' Setting Y before the test writes N makes sure the save actually changes the stored
        ' value.
        StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = 'Y' WHERE chrID = 'prncoopnam'")
        Try
            RunMenu(New Energy_Trac.MenuSecuredSetup, "btnChangeTicketControls", GetType(Energy_Trac.ChangeTicketControl), Sub(f)
                                                                                                                         CType(Part(f, "cboPage1_01"), Control).Text = "N"
                                                                                                                         Click(f, "btnSave")
                                                                                                                     End Sub)
            Assert.Equal("N", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'prncoopnam'")).Trim)
            Dim shown As String = Nothing
            ' The value is read back through a fresh menu and screen, so it has to come from the
            ' database.
            RunMenu(New Energy_Trac.MenuSecuredSetup, "btnChangeTicketControls", GetType(Energy_Trac.ChangeTicketControl), Sub(f) shown = CType(Part(f, "cboPage1_01"), Control).Text)
            Assert.Equal("N", shown)
        Finally
            PutBack(kept)
        End Try
    End Sub

    <Fact>
    Public Sub ChangeTicketControlsClosesWithItsCloseButton()
        ' byButton is taken straight after the click, so it is True only if the form closed during
        ' the click itself, not when RunMenu closes it afterwards.
        Dim closed As Boolean = False, byButton As Boolean = False
        RunMenu(New Energy_Trac.MenuSecuredSetup, "btnChangeTicketControls", GetType(Energy_Trac.ChangeTicketControl), Sub(f)
                                                                                                                     AddHandler f.FormClosed, Sub() closed = True
                                                                                                                     Click(f, "btnClose")
                                                                                                                     byButton = closed
                                                                                                                 End Sub)
        Assert.True(byButton)
    End Sub

    <Fact>
    Public Sub ChangeSystemControlsPicksTheInstalledPrinterReadBackWhenOpenedAgain()
        ' The printer list is Mono's installed printers, CUPS's queues: .ci/run makes S25Printer.
        Dim kept = Keep("Printer Name")
        ' The billing date and the shortcut key flag are kept as well and restored in Finally
        ' along with the printer setting.
        Dim keptDate As Date = Config.BillingDate
        Dim keptKeys As Boolean = Config.ShowShortCutKey
        Dim listed As New List(Of String)
        Try
            RunMenu(New Energy_Trac.MenuSecuredSetup, "btnChangePSRConfiguration", GetType(Energy_Trac.ChangePSRConfiguration), Sub(f)
                                                                                                                                ' Page 9 is opened before the combo named
                                                                                                                                ' cboPage5_12 is used.
                                                                                                                                Click(f, "btnPage9")
                                                                                                                                Dim printers = CType(Part(f, "cboPage5_12"), DevExpress.XtraEditors.ComboBoxEdit)
                                                                                                                                listed.AddRange(printers.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString))
                                                                                                                                ' IndexOf gives -1 when S25Printer is not listed,
                                                                                                                                ' which leaves no printer selected. The listed names
                                                                                                                                ' are checked after the run.
                                                                                                                                printers.SelectedIndex = listed.IndexOf("S25Printer")
                                                                                                                                Click(f, "btnSave")
                                                                                                                            End Sub)
            Assert.Contains("S25Printer", listed)
            Assert.Equal("S25Printer", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'Printer Name'")).Trim)
            Dim shown As String = Nothing
            RunMenu(New Energy_Trac.MenuSecuredSetup, "btnChangePSRConfiguration", GetType(Energy_Trac.ChangePSRConfiguration), Sub(f)
                                                                                                                                Click(f, "btnPage9")
                                                                                                                                shown = CType(Part(f, "cboPage5_12"), Control).Text
                                                                                                                            End Sub)
            Assert.Equal("S25Printer", shown)
        Finally
            PutBack(kept)
            Config.BillingDate = keptDate
            Config.ShowShortCutKey = keptKeys
        End Try
    End Sub

    <Fact>
    Public Sub ImportExportConfigurationExportsTheSettingsAndImportsThemBack()
        ' The first page-21 setting with a non-empty value, taken in chrID order, is used, so the
        ' round trip has a real value to compare.
        Dim id As String = CStr(StandIn.Scalar("SELECT chrID FROM tblMstConfig WHERE intPageNumber = 21 AND chrParamValue <> '' ORDER BY chrID LIMIT 1")).Trim
        Dim kept = Keep(id)
        ' The exported file goes into the Driver Config folder under the startup path and is
        ' deleted first, so the later read sees only this export.
        Dim file As String = Path.Combine(Application.StartupPath, "Driver Config", "S25.xml")
        IO.File.Delete(file)
        Try
            ' The export's file dialog is answered by typing the full path and pressing Save or
            ' Open.
            RunMenu(New Energy_Trac.MenuSecuredSetup, "btnExportImport", GetType(Energy_Trac.TestData), Sub(f) Click(f, "btnExport"), AnswerFile(file))
            Assert.Contains(id, IO.File.ReadAllText(file))
            ' Changed after the export, the setting comes back with the import.
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = 'S25X' WHERE chrID = @p0", id)
            ' The import reads the same file, and Save then writes the imported settings.
            RunMenu(New Energy_Trac.MenuSecuredSetup, "btnExportImport", GetType(Energy_Trac.TestData), Sub(f)
                                                                                                        Click(f, "btnImport")
                                                                                                        Click(f, "btnSave")
                                                                                                    End Sub, AnswerFile(file))
            ' The value after the import must equal the one kept before the change to S25X,
            ' compared trimmed.
            Assert.Equal(CStr(kept(id)).Trim, CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = @p0", id)).Trim)
        Finally
            PutBack(kept)
        End Try
    End Sub

    <Fact>
    Public Sub ClearTestTransactionEmptiesTheTransactionsAndKeepsMastersAndSettings()
        StandIn.Execute("INSERT IGNORE INTO tblMstItemMaster1 (initm, indesc) VALUES ('S25CLR', 'Kept item')")
        ' One receipt and one transfer are added as transactions, next to an item master row that
        ' must survive the clear.
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, amount) VALUES ('S25000001', 'S25CUST', 10)")
        StandIn.Execute("INSERT INTO tblDrvTransfers (ticket_no, item_no, quantity) VALUES ('S25000002', 'S25CLR', 5)")
        ' The number of settings is taken before the clear and compared with the count afterwards.
        Dim settings As Object = StandIn.Scalar("SELECT COUNT(*) FROM tblMstConfig")
        Try
            Dim messages = RunMenu(New Energy_Trac.MenuSecuredSetup, "btnClearEt", GetType(Energy_Trac.ClearET), Sub(f)
                                                                                                                  ' The history option is ticked before Clear is
                                                                                                                  ' pressed.
                                                                                                                  CType(Part(f, "chkDbHistory"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                                                  Click(f, "btnClear")
                                                                                                              End Sub)
            Assert.Contains("You have completed the process to Clear Energy Trac tables", messages)
            Assert.Equal(0L, CLng(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvReceipts WHERE ticket_no = 'S25000001'")))
            Assert.Equal(0L, CLng(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvTransfers WHERE ticket_no = 'S25000002'")))
            Assert.Equal(1L, CLng(StandIn.Scalar("SELECT COUNT(*) FROM tblMstItemMaster1 WHERE initm = 'S25CLR'")))
            ' An unchanged count of settings shows that the clear left tblMstConfig alone.
            Assert.Equal(settings, StandIn.Scalar("SELECT COUNT(*) FROM tblMstConfig"))
        Finally
            StandIn.Execute("DELETE FROM tblDrvReceipts WHERE ticket_no LIKE 'S25%'")
            StandIn.Execute("DELETE FROM tblDrvTransfers WHERE ticket_no LIKE 'S25%'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'S25%'")
        End Try
    End Sub

    <Fact>
    Public Sub LCREZCommandsDownloadAsksForTheInstallerOverAnEncryptedLink()
        ' A proxy on the loopback keeps the first line of the download's request.
        Dim proxy As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        proxy.Start()
        ' Only one connection is accepted, and just the first line of its request is kept.
        Dim asked = proxy.AcceptTcpClientAsync().ContinueWith(Function(t)
                                                                  Using client = t.Result, reader As New StreamReader(client.GetStream())
                                                                      Return reader.ReadLine()
                                                                  End Using
                                                              End Function)
        Dim kept = Net.WebRequest.DefaultWebProxy
        ' Pointing DefaultWebProxy at the listener sends requests that use the default proxy
        ' through it. A request for an HTTPS address through a proxy starts with CONNECT host:443.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & CType(proxy.LocalEndpoint, Net.IPEndPoint).Port)
        Try
            ' The download form is only opened and then closed again after it has been shown.
            RunForm(New Energy_Trac.Download, Sub(f) Return)
            ' Result waits for the proxy to receive a request. The expected line names port 443,
            ' which shows the installer was asked for over HTTPS.
            Assert.Equal("CONNECT downloads.example:443 HTTP/1.1", asked.Result)
        Finally
            ' The default proxy and the listener are put back and stopped even if the assertion
            ' fails.
            Net.WebRequest.DefaultWebProxy = kept
            proxy.Stop()
        End Try
    End Sub
End Class
