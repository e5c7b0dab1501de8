Partial Class ET2000TSDataSet

    Partial Class GetLaptopTermsMessageDataTable

    End Class

    Partial Class GetLastInvoiceViewDataTable
    End Class

End Class
