Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class TSGrid
    Inherits DevExpress.XtraGrid.GridControl


#Region "CUSTOM MULTI ROW SELECTION"

    ''' <summary>
    ''' Only a GridView default view gets this; other view types skip the toggling. A click on a
    ''' row only toggles it; any other click (a header, an empty area) gets the grid's own handling.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal ev As System.Windows.Forms.MouseEventArgs)
        If TypeOf Me.DefaultView Is DevExpress.XtraGrid.Views.Grid.GridView Then
            With CType(Me.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView)
                Dim pt As New Point(ev.X, ev.Y)
                Dim rowInfo As GridHitInfo = .CalcHitInfo(pt)
                If rowInfo IsNot Nothing AndAlso rowInfo.RowHandle >= 0 Then
                    ' Each click flips the hit row's selection, so a second click deselects it.
                    CType(Me.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).InvertRowSelection(rowInfo.RowHandle)
                    Exit Sub
                End If
            End With
        End If
        MyBase.OnMouseDown(ev)
    End Sub

#End Region

End Class
