Imports RenroRia
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Class TestScroll
    Inherits Energy_Trac._Base

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private objclsDisplayFile As New clsDisplayFile
    Dim dsDisplay As New DataSet
    Dim dsDataSet As New DataSet
    Dim dsRouteList As New DataSet
    Dim tblLocations As New DataTable
    Dim objLookUp As New Lookup
    Dim objclsCustomer As New clsCustomer
    Dim dsCustomerTankInfo As New DataSet
    Dim strPrinterName As String = ""
    Dim dt As New DataTable

End Class
