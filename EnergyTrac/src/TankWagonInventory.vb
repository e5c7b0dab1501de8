Imports RenroRia

''' <summary>
''' The tank wagon's inventory of Display Files: the bulk products on the truck
''' (GetTankWagonInventory) above the packaged items it carries (GetInventory).
''' </summary>
Public Class TankWagonInventory

    Private Sub TankWagonInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsInventory As DataSet = Nothing, strErrMsg As String = ""
        Using objBeginDay As New clsBeginDayProcedure
            Try
                ' The "Esc - " prefix appears only when shortcuts are enabled, which is also the
                ' only case in which KeyDown handles Escape.
                If objConfiguration.ShowShortCutKey Then btnClose.Caption = "Esc - " & btnClose.Caption
                ' dsInventory starts as Nothing; these two calls fill it with the InventoryList
                ' and tblInventory tables that the grids read. If the first call fails, the second
                ' is never made.
                If Not objBeginDay.GetTankWagonInventory(objConfiguration.DriverID, dsInventory, strErrMsg) Then Throw New Exception(strErrMsg)
                If Not objBeginDay.GetInventory(objConfiguration.DriverID, dsInventory, strErrMsg) Then Throw New Exception(strErrMsg)
                grdView.DataSource = dsInventory.Tables("InventoryList")
                grdItems.DataSource = dsInventory.Tables("tblInventory")
                grvView.BestFitColumns()
                grvItems.Columns("chrItemID").Caption = "Item No"
                grvItems.Columns("chrItemDesc").Caption = "Description"
                grvItems.Columns("decQuantity").Caption = "Quantity"
                ' Fitted after the captions are renamed, so column widths follow the new captions.
                grvItems.BestFitColumns()
            Catch ex As Exception
                ' On an error the grids stay unbound, and the Using block still disposes
                ' objBeginDay.
                Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                objBeginDay.WriteLog("Tank Wagon Inventory: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objBeginDay.FindLineNumber(ex))
            End Try
        End Using
    End Sub

    Private Sub TankWagonInventory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If objConfiguration.ShowShortCutKey AndAlso e.KeyCode = Keys.Escape Then btnClose.PerformClick()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
