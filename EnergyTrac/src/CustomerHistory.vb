Imports RenroRia

''' <summary>
''' The customer history view, opened with the customer search (as "CustomerInquireInv") for the customer chosen
''' before it (objConfiguration.ListReturnValue): the customer's tickets, their items and their comments.
''' </summary>
Public Class CustomerHistory

    Private Sub CustomerHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsCustomerHistory As DataSet = Nothing, strErrMsg As String = ""
        ' The customer comes from the shared list result left by the search, trimmed of padding.
        Dim strCustomerID As String = Trim(objConfiguration.ListReturnValue)
        ' The Catch sits inside the Using block, so the log is written with objCustomer before it
        ' is disposed.
        Using objCustomer As New clsCustomer
            Try
                If objConfiguration.ShowShortCutKey Then btnClose.Caption = "Esc - " & btnClose.Caption
                lblTitle.Text = "Customer History: " & strCustomerID
                ' The three calls fill one DataSet; the tickets come back as "CustomerHistory" and
                ' the items and comments under the default names "Table1" and "Table2", which the
                ' grid bindings below rely on.
                If Not objCustomer.GetCustomerSalesView(strCustomerID, dsCustomerHistory, strErrMsg) Then Throw New Exception(strErrMsg)
                If Not objCustomer.GetCustomerSalesViewitem(strCustomerID, dsCustomerHistory, strErrMsg) Then Throw New Exception(strErrMsg)
                If Not objCustomer.GetCustomerSalesViewComment(strCustomerID, dsCustomerHistory, strErrMsg) Then Throw New Exception(strErrMsg)
                grdView.DataSource = dsCustomerHistory.Tables("CustomerHistory")
                grdItems.DataSource = dsCustomerHistory.Tables("Table1")
                grdComments.DataSource = dsCustomerHistory.Tables("Table2")
                grvView.BestFitColumns()
                grvItems.BestFitColumns()
                grvComments.BestFitColumns()
                ' Only the tickets table is checked for rows, so the message appears even if the
                ' items or comments tables hold rows.
                If dsCustomerHistory.Tables("CustomerHistory").Rows.Count = 0 Then
                    Energy_Trac.MessageBox.Show("No Data Found.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                objCustomer.WriteLog("Customer History: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objCustomer.FindLineNumber(ex))
            End Try
        End Using
    End Sub

    Private Sub CustomerHistory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Unlike the shortcut captions, Esc closes only when shortcut keys are turned on.
        If objConfiguration.ShowShortCutKey AndAlso e.KeyCode = Keys.Escape Then btnClose.PerformClick()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
