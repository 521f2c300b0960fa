Partial Class DataSet_Cajou
    Partial Class R_Ticket_DORTEZODataTable

    End Class

End Class
